' The login job of the client (modLogin.login, then modShared.load_machines as ucLogin does for the
' client) against the back-end stand-in stubs/SoapBackend, started here on a free port with a copy
' of its shipped data folder. modLogin and modShared are Friend modules, so they are reached by
' reflection. login writes its log under the working folder, hence the collection shared with the
' tests that change that folder.
Imports System.Collections
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Reflection

<Collection("Working folder")>
Public Class BackendLoginTests
    Implements IDisposable

    Private Shared ReadOnly modLogin As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modLogin", True)
    Private Shared ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly dataFolder As String = Path.Combine(Path.GetTempPath(), "soapbackend_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process

    Public Sub New()
        CopyShippedData(dataFolder)
    End Sub

    <Fact>
    Public Sub Login_with_the_shipped_data_is_OK_and_lists_two_machines()
        server = StandInBackend.Start(port, dataFolder)
        Dim company_id As String = PointClientAtServer(port)

        Dim ds As DataSet = Login("demo", "demo", company_id)

        Assert.Equal("OK", GetValue(modShared, "StrLogin_result"))
        Assert.NotNull(ds)
        Assert.Equal("demo", DirectCast(GetValue(modLogin, "usFensavo"), Global.dratenex.User).Username)
        Assert.Equal("1", GetValue(modShared, "StrCompany_id"))
        Assert.Equal("standin-key-1", GetValue(modShared, "StrCompany_key"))
        Assert.Equal("Stand-in company", GetValue(modShared, "StrCompany_name"))

        ' What ucLogin does next for the client.
        Dim machines As IDictionary = DirectCast(GetValue(modShared, "dictMachines"), IDictionary)
        machines.Clear()
        modShared.GetMethod("load_machines").Invoke(Nothing, Nothing)
        Assert.Equal(New String() {"M1", "M2"}, machines.Keys.Cast(Of String)().OrderBy(Function(k) k).ToArray())

        Dim journal As String = StandInBackend.Journal(dataFolder)
        Assert.Contains("Service1.fensavo_execute_json(company_id=""1"", company_key="""", ", journal)
        Assert.Contains("function_name=""verify_login""", journal)
        Assert.Contains("""username"":""demo""", journal)
        Assert.Contains("<- fensavo_execute_json.verify_login.xml", journal)
        Assert.Contains("Service1.fensavo_get_available_machines_15_2_18(company_id=""1"", company_key=""standin-key-1"")", journal)
    End Sub

    <Theory>
    <InlineData(0, "Wrong")>
    <InlineData(7635, "7635")>
    Public Sub Login_refused_by_the_backend_takes_the_refusal_path(translation As Integer, expected As String)
        ' The back-end's refusal: a call_status row with a non-zero call_code and no user table.
        JsonAnswer(1, "Wrong username or password", translation).WriteXml(Path.Combine(dataFolder, "fensavo_execute_json.verify_login.xml"), XmlWriteMode.WriteSchema)
        server = StandInBackend.Start(port, dataFolder)
        Dim company_id As String = PointClientAtServer(port)

        Dim ds As DataSet = Login("demo", "wrong", company_id)

        Assert.Equal(expected, GetValue(modShared, "StrLogin_result"))
        Assert.Null(ds)
        Dim journal As String = StandInBackend.Journal(dataFolder)
        Assert.Contains("function_name=""verify_login""", journal)
        Assert.Contains("""password"":""wrong""", journal)
    End Sub

    ''' <summary>modLogin.login with no domain user, after clearing StrLogin_result as its callers must.</summary>
    Private Shared Function Login(username As String, password As String, company_id As String) As DataSet
        modShared.GetField("StrLogin_result").SetValue(Nothing, "")
        Return DirectCast(modLogin.GetMethod("login").Invoke(Nothing, New Object() {username, password, company_id, "", ""}), DataSet)
    End Function

    Private Shared Function GetValue(t As Type, name As String) As Object
        Return t.GetField(name, BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        EndTest(server, oldFolder, dataFolder)
    End Sub

End Class
