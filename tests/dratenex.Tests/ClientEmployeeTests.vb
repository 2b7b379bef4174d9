' frmClient's "Log in out employee" as a user works it: the keyboard form it opens (frmKeyboard's
' long-text page) with its Save button on the page, and the employee signed out of the chosen
' machine where the back-end stand-in (stubs/SoapBackend) says they are signed in there. As
' ClientReportsTests, the test works in a temp folder of its own and reaches Friend members by
' reflection.
Imports System.Drawing
Imports System.IO

<Collection("Working folder")>
Public Class ClientEmployeeTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientemployee_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub The_keyboards_Save_lies_on_its_page_and_an_employee_signed_in_at_the_machine_is_signed_out()
        ' The back-end has employee 4711 signed in at M2.
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_employee_signed_in_Fensavo.txt"), "M2")
        server = StandInBackend.Start(port, dataFolder)
        client = StandInBackend.ShowClientAfterLogin(port, workFolder)
        client.usClient.Chosen_machine_id = "M2"

        ' The number typed into the keyboard the command opens, saved with its Save button, whose
        ' place on its page is read while the keyboard is shown.
        Dim save As Rectangle
        Dim page As Rectangle
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim keyboard As Global.dratenex.frmKeyboard = Application.OpenForms.OfType(Of Global.dratenex.frmKeyboard)().FirstOrDefault()
                                   If keyboard Is Nothing OrElse Not keyboard.Visible Then Return
                                   timer.Stop()
                                   Dim button As Button = DirectCast(Member(keyboard, "btnKeyboard_text_save"), Button)
                                   save = button.Bounds
                                   page = button.Parent.ClientRectangle
                                   DirectCast(Member(keyboard, "txtInput_text"), TextBox).Text = "4711"
                                   button.PerformClick()
                               End Sub
        timer.Start()
        DirectCast(Member(client, "tsbtnLog_in_out_employee"), ToolStripItem).PerformClick()

        Assert.True(page.Contains(save), "Save " & save.ToString() & " outside its page " & page.ToString())
        Assert.Contains("Service1.fensavo_sign_out_employee_at_machine_3_0(company_id=""1"", company_key=""standin-key-1"", employee_id=""4711"", machine_id=""M2""", Journal(dataFolder))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HideClient(client)
        EndTest(server, oldFolder, root)
    End Sub

End Class
