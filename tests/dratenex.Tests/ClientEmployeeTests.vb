' frmClient's "Log in out employee" as a user works it: the keyboard form it opens (frmKeyboard's
' long-text page) with its Save button on the page, and the employee signed out of the chosen
' machine where the back-end stand-in (stubs/SoapBackend) says they are signed in there. As
' ClientReportsTests, the test works in a temp folder of its own and reaches Friend members by
' reflection.
Imports System.Drawing
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class ClientEmployeeTests
    Implements IDisposable

    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "clientemployee_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private client As Global.dratenex.frmClient

    Public Sub New()
        Directory.CreateDirectory(dataFolder)
        For Each f As String In Directory.GetFiles(ShippedDataFolder(), "*.xml")
            File.Copy(f, Path.Combine(dataFolder, Path.GetFileName(f)))
        Next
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
                                   Dim type As Type = GetType(Global.dratenex.frmKeyboard)
                                   Dim button As Button = DirectCast(type.GetProperty("btnKeyboard_text_save", Members).GetValue(keyboard), Button)
                                   save = button.Bounds
                                   page = button.Parent.ClientRectangle
                                   DirectCast(type.GetProperty("txtInput_text", Members).GetValue(keyboard), TextBox).Text = "4711"
                                   button.PerformClick()
                               End Sub
        timer.Start()
        DirectCast(GetType(Global.dratenex.frmClient).GetProperty("tsbtnLog_in_out_employee", Members).GetValue(client), ToolStripItem).PerformClick()

        Assert.True(page.Contains(save), "Save " & save.ToString() & " outside its page " & page.ToString())
        Assert.Contains("Service1.fensavo_sign_out_employee_at_machine_3_0(company_id=""1"", company_key=""standin-key-1"", employee_id=""4711"", machine_id=""M2""", File.ReadAllText(Path.Combine(dataFolder, "journal.txt")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If client IsNot Nothing Then client.Hide()
        Directory.SetCurrentDirectory(oldFolder)
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        If server IsNot Nothing Then server.WaitForExit(5000)
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
