Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Drawing
Imports System.Reflection
Imports System.Runtime.CompilerServices

' The back-end stand-in (stubs/SoapBackend) as the tests start it: on a free port of 127.0.0.1,
' answering from a data folder; and the client pointed at it and logged in. Also what the tests do
' with the forms they show: wait for them, reach their members, read the journal.
Public Module StandInBackend

    Private ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    Public Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p As Integer = DirectCast(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    Public Function ShippedDataFolder(<CallerFilePath> Optional thisFile As String = "") As String
        Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(thisFile), "..", "..", "stubs", "SoapBackend", "data"))
    End Function

    ''' <summary>
    ''' dataFolder made with a copy of the shipped data, for a test's own rows.
    ''' </summary>
    Public Sub CopyShippedData(dataFolder As String)
        Directory.CreateDirectory(dataFolder)
        For Each f As String In Directory.GetFiles(ShippedDataFolder(), "*.xml")
            File.Copy(f, Path.Combine(dataFolder, Path.GetFileName(f)))
        Next
    End Sub

    ''' <summary>
    ''' A DataSet as fensavo_execute_json answers: its call_status (by default a success, code 0).
    ''' </summary>
    Public Function JsonAnswer(Optional code As Integer = 0, Optional message As String = "", Optional translation As Integer = 0) As DataSet
        Dim answer As New DataSet("NewDataSet")
        Dim status As DataTable = answer.Tables.Add("call_status")
        status.Columns.Add("call_code", GetType(Integer))
        status.Columns.Add("call_message", GetType(String))
        status.Columns.Add("call_message_translation", GetType(Integer))
        status.Rows.Add(code, message, translation)
        Return answer
    End Function

    ''' <summary>
    ''' A data file of the stand-in, method &amp; ".xml" in dataFolder: one table whose columns take the
    ''' type of their first value that is not DBNull (Integer when there is none), with its rows.
    ''' </summary>
    Public Sub WriteTable(dataFolder As String, method As String, table As String, columns As String(), ParamArray rows As Object()())
        Dim ds As New DataSet("NewDataSet")
        Dim t As DataTable = ds.Tables.Add(table)
        For i As Integer = 0 To columns.Length - 1
            Dim column As Integer = i
            Dim sample As Object = rows.Select(Function(r) r(column)).FirstOrDefault(Function(v) Not IsDBNull(v))
            t.Columns.Add(columns(i), If(sample Is Nothing, GetType(Integer), sample.GetType()))
        Next
        For Each r As Object() In rows
            t.Rows.Add(r)
        Next
        ds.WriteXml(Path.Combine(dataFolder, method & ".xml"), XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>
    ''' A fensavo_get_transaction_history_detail answer with no rows yet: table object_transaction
    ''' with the columns of a transaction, its numbers 0 by default.
    ''' </summary>
    Public Function TransactionHistoryDetail() As DataSet
        Dim transactions As New DataSet("NewDataSet")
        Dim rows As DataTable = transactions.Tables.Add("object_transaction")
        rows.Columns.Add("record_no", GetType(Long))
        rows.Columns.Add("machine_id", GetType(String))
        rows.Columns.Add("trans_time", GetType(Date)).DateTimeMode = DataSetDateTime.Unspecified
        For Each numeric As String In {"io1", "io2", "io3", "io4", "io5", "io6", "io7", "io8", "io9", "cycles", "counter2", "run_time", "stop_time", "stop", "p_order", "ort", "shift"}
            rows.Columns.Add(numeric, GetType(Double)).DefaultValue = 0
        Next
        rows.Columns.Add("status", GetType(String))
        rows.Columns.Add("stop_reason", GetType(String))
        Return transactions
    End Function

    ''' <summary>
    ''' Starts the stand-in and returns once it answers on the port.
    ''' </summary>
    Public Function Start(port As Integer, dataFolder As String) As Process
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SoapBackend.exe")
        Dim arguments As String = port & " """ & dataFolder & """"
        Dim info As ProcessStartInfo
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            info = New ProcessStartInfo("mono", """" & exe & """ " & arguments)
        Else
            info = New ProcessStartInfo(exe, arguments)
        End If
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Dim server As Process = Process.Start(info)

        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Try
                Using tcp As New TcpClient()
                    tcp.Connect(IPAddress.Loopback, port)
                    Return server
                End Using
            Catch ex As SocketException
                If server.HasExited Then Throw New InvalidOperationException("SoapBackend ended: " & server.StandardError.ReadToEnd())
                If Date.Now > deadline Then Throw New TimeoutException("SoapBackend did not answer on port " & port)
                Threading.Thread.Sleep(200)
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Sets the proxies' addresses as ucLogin does from a line of fensavo_server_addresses.txt
    ''' (address&amp;description&amp;selected&amp;company id); returns the line's company id. The
    ''' texts are those of a fresh start (none yet): a download that failed in an earlier test
    ''' leaves tlFensavo without a table (translate_texts), which would stay for all later tests.
    ''' </summary>
    Public Function PointClientAtServer(port As Integer) As String
        modShared.GetField("tlFensavo").SetValue(Nothing, New Global.dratenex.Translate())
        Dim line As String = "http://127.0.0.1:" & port & "&Stand-in back-end&True&1"
        Dim outputs() As String = line.Split(New Char() {Global.dratenex.Server_Item.Separator})
        Dim item As New Global.dratenex.Server_Item(outputs(0), outputs(1), outputs(2), outputs(3))
        modShared.GetField("BolProxy").SetValue(Nothing, False)
        DirectCast(modShared.GetField("objws").GetValue(Nothing), Global.Service1).Url = item.FensavoAddress
        DirectCast(modShared.GetField("objwsAdmin").GetValue(Nothing), Global.WebServiceAdmin).Url = item.FensavoAdminAddress
        Return item.Company_id
    End Function

    ''' <summary>
    ''' Copies the placeholder pictures shipped beside dratenex.exe (images/) into workFolder/images,
    ''' as the README's start recipe does. Under Mono, Image.FromFile looks for a "\" name with "/"
    ''' (MONO_IOMAP) and then opens it by the name as it is, so each is also saved under
    ''' workFolder &amp; "\images\..." (a file beside the folder); returns those names.
    ''' </summary>
    Public Function CopyShippedPictures(workFolder As String) As String()
        Dim shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images")
        Dim literal As New List(Of String)
        For Each picture As String In Directory.GetFiles(shipped, "*", SearchOption.AllDirectories)
            Dim name As String = picture.Substring(shipped.Length + 1)
            Dim mapped As String = Path.Combine(workFolder, "images", name)
            Directory.CreateDirectory(Path.GetDirectoryName(mapped))
            File.Copy(picture, mapped, True)
            ' Saved by the native library: File.Copy would map the "\" name back to the folder's file.
            literal.Add(workFolder & "\images\" & name.Replace("/", "\"))
            Using placeholder As Image = Image.FromFile(mapped)
                placeholder.Save(literal.Last(), placeholder.RawFormat)
            End Using
        Next
        Return literal.ToArray()
    End Function

    ''' <summary>
    ''' Logs in as demo to the stand-in on the port (modLogin.login, with no domain user), as a
    ''' fresh start does: with a new usFensavo, so that no list that an earlier test's data
    ''' manager loaded from its own stand-in (and keeps for an hour) is taken for this one's.
    ''' </summary>
    Public Sub LoginAsDemo(port As Integer)
        Dim company_id As String = PointClientAtServer(port)
        modShared.GetField("StrLogin_result").SetValue(Nothing, "")
        Dim modLogin As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modLogin", True)
        modLogin.GetField("usFensavo").SetValue(Nothing, New Global.dratenex.User())
        modLogin.GetMethod("login").Invoke(Nothing, New Object() {"demo", "demo", company_id, "", ""})
        Assert.Equal("OK", modShared.GetField("StrLogin_result").GetValue(Nothing))
    End Sub

    ''' <summary>
    ''' Logs in as demo to the stand-in on the port and shows frmClient, as the start does after a
    ''' login. The client opens images from its working folder (Image.FromFile in its controls'
    ''' constructors): workFolder gets the shipped pictures.
    ''' </summary>
    Public Function ShowClientAfterLogin(port As Integer, workFolder As String) As Global.dratenex.frmClient
        LoginAsDemo(port)

        ' The workers hand their completion back through the form thread's message loop.
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        Dim client As New Global.dratenex.frmClient()
        client.Show()
        Return client
    End Function

    ''' <summary>
    ''' Shows the machine terminal for company 1, machine M1, as the etouch keyword starts it
    ''' (StrApp fensavo_etouch) against the stand-in on the port. Main makes the splash form that
    ''' the terminal's load shows its progress on.
    ''' </summary>
    Public Function ShowEtouch(port As Integer, workFolder As String) As Global.dratenex.frmetouch
        File.WriteAllLines(Path.Combine(workFolder, "fensavo_touch_ini.txt"), New String() {"1", "standin-key-1", "", "M1"})
        PointClientAtServer(port)
        Dim modStart As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modStart", True)
        modStart.GetField("StrApp").SetValue(Nothing, "fensavo_etouch")
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        modStart.GetField("frmSplash").SetValue(Nothing, Activator.CreateInstance(modStart.Assembly.GetType("dratenex.SplashScreen1", True)))
        Dim etouch As New Global.dratenex.frmetouch()
        etouch.Show()
        Return etouch
    End Function

    ''' <summary>
    ''' The test's frmClient left undisposed (disposing it ends the application): hidden, with its
    ''' timers stopped, so that it does nothing while later tests pump messages.
    ''' </summary>
    Public Sub HideClient(client As Global.dratenex.frmClient)
        If client Is Nothing Then Return
        client.Hide()
        For Each field As FieldInfo In GetType(Global.dratenex.frmClient).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim timer As Windows.Forms.Timer = TryCast(field.GetValue(client), Windows.Forms.Timer)
            If timer IsNot Nothing Then timer.Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' The end of a test that started the stand-in and worked in root: the stand-in ended, the
    ''' working folder it had back, and root deleted (unless a file in it is still open).
    ''' </summary>
    Public Sub EndTest(server As Process, oldFolder As String, root As String)
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        If server IsNot Nothing Then server.WaitForExit(5000)
        Directory.SetCurrentDirectory(oldFolder)
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub

    ''' <summary>
    ''' Lets the forms' timers and workers run until the condition holds; returns the time it first
    ''' held.
    ''' </summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30) As Date
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException("waited " & seconds & " s")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return Date.Now
    End Function

    Public Sub Pump(seconds As Integer)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' A file another process may be writing (the stand-in's journal, the program's log); "" while
    ''' it is missing.
    ''' </summary>
    Public Function ReadShared(file As String) As String
        If Not IO.File.Exists(file) Then Return ""
        Using reader As New StreamReader(New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' The calls the stand-in answering from dataFolder got.
    ''' </summary>
    Public Function Journal(dataFolder As String) As String
        Return ReadShared(Path.Combine(dataFolder, "journal.txt"))
    End Function

    ''' <summary>
    ''' A property (a form's WithEvents control) or field of owner, of any access.
    ''' </summary>
    Public Function Member(owner As Object, name As String) As Object
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Members)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, Members).GetValue(owner)
    End Function

    ''' <summary>
    ''' Raises the control's event as a user's act does (its On&lt;event&gt; method).
    ''' </summary>
    Public Sub Raise(c As Control, strEvent As String, Optional e As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & strEvent, Members).Invoke(c, New Object() {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Clicks the item frmClient put into its member of that name, on the side toolbar it shows.
    ''' </summary>
    Public Sub Click(client As Global.dratenex.frmClient, name As String)
        Dim item As ToolStripItem = DirectCast(Member(client, name), ToolStripItem)
        Dim top As ToolStripItem = item
        Do While top.OwnerItem IsNot Nothing
            top = top.OwnerItem
        Loop
        Assert.Same(client.Controls("tsOverview_dep"), top.Owner)
        item.PerformClick()
    End Sub

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Runs the act, answering each message box it shows with its button named for that result
    ''' (closing a box without one); returns how many it showed.
    ''' </summary>
    Public Function Answer(result As DialogResult, act As Action) As Integer
        Dim messages As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType().Name = "MessageBoxForm").ToList()
                                       messages += 1
                                       Dim button As Button = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = result.ToString())
                                       If button IsNot Nothing Then button.PerformClick() Else f.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Stop()
        End Try
        Return messages
    End Function

End Module
