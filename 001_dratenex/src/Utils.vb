' Reads a JSON list of watched folders or database tables, each with a last-scan time, and gathers
' the files or rows newer than that time as posts. It sends each reportable post to a web service
' and writes the list back with the advanced times. GetSF332Files saves each device's earlier
' LastScan and maps each post to its device. ParseSF332Files uses those maps through
' RestoreLastScan to roll a device back when a send fails, so Perform must run the scan before the
' send. The rest is a fixed-position file post, the device record, a SOAP client that adds a
' security header, a cycle-time write, and string helpers.
Imports System.Globalization
Imports System.Text
Imports Newtonsoft.Json

Public Class SF332

    ''' <summary>
    ''' Directory holding sf332folders.json; it is created both before reading and before writing
    ''' the list.
    ''' </summary>
    Private strScheduler_dir As String
    ''' <summary>
    ''' Filled by GetSF332Files with the same post instances that go into the post list, and read by
    ''' RestoreLastScan; cleared at the start of every scan.
    ''' </summary>
    Private dictPostDevice As New Dictionary(Of ISF332Post, SF332Folder)
    ''' <summary>
    ''' Each device's LastScan as it was before this run changed it. SF332Folder does not override
    ''' Equals, so devices are matched by reference.
    ''' </summary>
    Private dictPreviousScan As New Dictionary(Of SF332Folder, DateTime)

    Public Sub New(strScheduler_dir As String)
        Me.strScheduler_dir = strScheduler_dir
    End Sub

    ''' <summary>
    ''' Order matters: load devices, scan (which advances LastScan), send (which may restore it),
    ''' then persist, so the next call resumes from the saved times.
    ''' </summary>
    Public Sub Perform()
        Try
            Dim lstFolders As List(Of SF332Folder) = Nothing
            ' For a directory "sched" on Windows this gives "sched\sf332folders.json"; the same
            ' path is read and rewritten.
            Dim folderListName As String = strScheduler_dir + IO.Path.DirectorySeparatorChar + "sf332folders.json"
            lstFolders = GetDevices(folderListName)

            ' lstFolders is Nothing only when the file's JSON deserializes to null.
            If (Not IsNothing(lstFolders)) AndAlso lstFolders.Count > 0 Then
                logg("Found " & lstFolders.Count & " SF332Folder: ")
                Dim lstPosts As List(Of ISF332Post) = GetSF332Files(lstFolders)
                logg("Found " & lstPosts.Count & " total files. ")
                ' An empty post list skips the ten-second wait in ParseSF332Files.
                If lstPosts.Count > 0 Then
                    ParseSF332Files(lstPosts)
                End If
            Else
                logg("No devices found.")
            End If

            ' Save list of devices to json file.
            Try
                ' Recreates the directory in case it was removed since GetDevices ran.
                My.Computer.FileSystem.CreateDirectory(strScheduler_dir)
                ' This persists the LastScan values advanced during scanning, whether or not
                ' the posts were sent. A device whose post failed to send keeps its earlier
                ' LastScan, so its posts are picked up again. When the file held "null", lstFolders is Nothing and "null" is
                ' written back.
                My.Computer.FileSystem.WriteAllText(folderListName, JsonConvert.SerializeObject(lstFolders), False)
            Catch ex As Exception
                logg("Exception in SF332 while writing SF332Status. Message: " + ex.Message)
                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSF332 4")
                bugsnagClient.Notify(ex)
            End Try
        Catch ex As Exception
            ' Failures while reading or parsing the JSON land here, and then the file is not
            ' rewritten.
            logg("Exception in bgwSF332_DoWork, message: " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSF332 5")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    'Read the file that contains the last scanned timestamp for folders.
    Private Function GetDevices(folderListName As String) As List(Of SF332Folder)
        ' A missing file and an empty file both give an empty list, so Perform logs "No devices
        ' found" and writes "[]". Malformed JSON throws to Perform's outer catch.
        Dim lstFolders As List(Of SF332Folder)
        My.Computer.FileSystem.CreateDirectory(strScheduler_dir)
        If My.Computer.FileSystem.FileExists(folderListName) Then
            Dim jsonStr As String = My.Computer.FileSystem.ReadAllText(folderListName)
            If String.IsNullOrEmpty(jsonStr) Then
                lstFolders = New List(Of SF332Folder)
            Else
                lstFolders = JsonConvert.DeserializeObject(Of List(Of SF332Folder))(jsonStr)
            End If
        Else
            logg("lstFolders - file " + folderListName + " not found.")
            lstFolders = New List(Of SF332Folder)
        End If

        Return lstFolders
    End Function

    ''' <summary>
    ''' Puts the device back to its pre-scan LastScan. Because the time is kept per device, the next
    ''' run picks up every post of that device newer than the old value, not only the failed one.
    ''' </summary>
    Private Sub RestoreLastScan(post As ISF332Post)
        Dim device As SF332Folder = Nothing
        If dictPostDevice.TryGetValue(post, device) Then
            device.LastScan = dictPreviousScan(device)
        End If
    End Sub

    ''' <summary>
    ''' Waits ten seconds, then handles each post: Parse, check ShouldBeReported, build a
    ''' report_sf332 request with five fields, and send it. Only failures after sending begins
    ''' restore LastScan. A post whose Parse or field extraction throws keeps its device's advanced
    ''' time and is not retried.
    ''' </summary>
    Private Sub ParseSF332Files(lstPosts As List(Of ISF332Post))
        logg("Waiting for 10 seconds before sending data.")
        Threading.Thread.Sleep(10000)

        For idx As Integer = 0 To lstPosts.Count - 1
            Dim post As ISF332Post = lstPosts(idx)
            ' Separates send failures, which restore LastScan, from parse failures, which do not.
            Dim sending As Boolean = False
            Try
                If Not IsNothing(post) Then
                    post.Parse()

                    ' Test posts are never sent, but their device's LastScan stays advanced, so
                    ' they count as processed.
                    If post.ShouldBeReported Then
                        Dim jsonPost As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_sf332)

                        jsonPost.AddValue("machine_id", post.MachineId())
                        jsonPost.AddValue("part_no", post.PartNo())
                        jsonPost.AddValue("message", post.Message())
                        jsonPost.AddValue("pallet_no", post.PalletNo())
                        jsonPost.AddValue("pallet_timestamp", post.TimeStamp())

                        ' When StrCompany_id is not "1001", the request's company id and key are
                        ' replaced with fixed values; otherwise the values already on jsonPost are
                        ' kept.
                        If StrCompany_id <> "1001" Then
                            jsonPost.company_id = "5109"
                            jsonPost.company_key = "<company-key>"
                        End If

                        sending = True
                        Dim retValPost As FensavoReturnData = jsonPost.Execute()

                        If Not retValPost.ValidReturnData() Then
                            logg("bgwSF332 - Error when sending data to webservice. Return data: " + retValPost.ToString())
                            RestoreLastScan(post)
                        Else
                            logg("bgwSF332 - Sent " + jsonPost.ToString() + " to webservice.")
                        End If
                    Else
                        logg("bgwSF332 - Testpost found [" + post.Message() + "], skipping call to report_sf332, considering this post as processed.")
                    End If
                Else
                    logg("bgwSF332 - Somehow there is a null-post in the list.")
                End If
            Catch ex As Exception
                If sending Then RestoreLastScan(post)
                logg("Exception in bgwSF332 when parsing post " + post.ToString() + " , message: " + ex.Message)
                LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSF332 3")
                bugsnagClient.Notify(ex)
            End Try
        Next
    End Sub

    ' Scans the devices folders for all files changed between last scan and now-5 seconds
    Private Function GetSF332Files(ByVal lstDevices As List(Of SF332Folder)) As List(Of ISF332Post)
        ' Each device is scanned as a folder or as a database table, never both, since UseDatabase
        ' requires an empty folder. Duplicates are dropped through Contains, which relies on each
        ' post's Equals.
        Dim lstPosts As New List(Of ISF332Post)
        ' Clearing keeps both maps limited to this run's posts and devices.
        dictPostDevice.Clear()
        dictPreviousScan.Clear()

        For Each device As SF332Folder In lstDevices
            ' Saved before any change, including the first-time initialisation below, so a restore
            ' returns the value read from JSON.
            dictPreviousScan(device) = device.LastScan
            ' First scan the folder.
            If device.UseFolder() Then
                logg("Found SF332Folder: " + device.ToString())
                Try
                    ' Offset current time by 5 seconds to make sure all modified files are written to disk.
                    Dim dtCurrentTime As Date = Now.AddSeconds(-5)

                    ' An unset LastScan is DateTime.MinValue. Setting it to now minus five seconds
                    ' makes a new folder's first scan skip every existing file; for example, a
                    ' first run at 12:00:10 starts from 12:00:05.
                    If device.LastScan = Nothing Then
                        device.LastScan = dtCurrentTime
                    End If

                    ' Get all files where the lastwritetime is after the lastseen timestamp, but before current time - 5 seconds
                    Dim fiFiles As IO.FileInfo() = New IO.DirectoryInfo(device.Folder).GetFiles()
                    ' The window is strictly after LastScan and strictly before the cutoff. With
                    ' LastScan 10:00:00 and cutoff 10:04:55, files written at 10:00:00, 10:02:00
                    ' and 10:04:58 yield only 10:02:00. Posts are listed newest first.
                    Dim fiFilesModified As IO.FileInfo() = fiFiles.OrderByDescending(Function(fi) fi.LastWriteTime).Where(Function(fi) fi.LastWriteTime > device.LastScan).Where(Function(fi) fi.LastWriteTime < dtCurrentTime).ToArray()
                    logg("Found " + fiFilesModified.Length.ToString() + " files modified between " + device.LastScan.ToString("yyyy-MM-dd HH:mm:ss.fff") + " and " + dtCurrentTime.ToString("yyyy-MM-dd HH:mm:ss.fff"))

                    If (Not IsNothing(fiFilesModified)) AndAlso fiFilesModified.Length > 0 Then
                        For fiFileIdx As Integer = 0 To fiFilesModified.Length - 1
                            logg(fiFilesModified(fiFileIdx).FullName + ", last write time: " + fiFilesModified(fiFileIdx).LastWriteTime.ToString("yyyy-MM-dd HH:mm:ss.fff"))
                            ' LastScan ends at the largest write time seen. It is advanced before
                            ' the post is built, so a file whose post fails to construct is not
                            ' scanned again.
                            If device.LastScan < fiFilesModified(fiFileIdx).LastWriteTime Then
                                device.LastScan = fiFilesModified(fiFileIdx).LastWriteTime
                            End If
                            Try
                                Dim post As ISF332Post = New SF332FilePost(fiFilesModified(fiFileIdx))
                                ' SF332FilePost.Equals compares full paths, so the same file is
                                ' listed once.
                                If Not lstPosts.Contains(post) Then
                                    lstPosts.Add(post)
                                    dictPostDevice(post) = device
                                End If
                            Catch ex As Exception
                                logg("Exception in GetSF332Files when creating SF332Post, message: " + ex.Message)
                            End Try
                        Next
                    End If
                Catch ex As Exception
                    logg("Exception in bgwSF332 when reading files in device folders, Message: " + ex.Message)
                    LeaveBreadCrumbs("Errors occurred frmScheduler - bgwSF332 1")
                    bugsnagClient.Notify(ex)
                End Try
            End If
            If device.UseDatabase() Then
                logg("Found SF332Database: " + device.ToString())
                Try
                    ' Scan the database, use fields date and time.
                    Dim strSql As String = "SELECT * FROM " + device.DatabaseTable + " WHERE (date > '" + device.LastScan.ToString("yyyy-MM-dd") + "') OR (date = '" + device.LastScan.ToString("yyyy-MM-dd") + "' AND time > '" + device.LastScan.ToString("HH:mm:ss") + "') order by date, time"
                    Dim ds_temp As DataSet
                    ' The company id and key passed to the query depend on StrCompany_id in the
                    ' same way as in ParseSF332Files.
                    If StrCompany_id <> "1001" Then
                        ds_temp = objws.fensavo_execute_sql_overview_text("5109", "<company-key>", strSql, "Fensavo")
                    Else
                        ds_temp = objws.fensavo_execute_sql_overview_text("1001", "<company-key-1001>", strSql, "Fensavo")
                    End If
                    If ds_is_valid(ds_temp) Then
                        For Each dr As DataRow In ds_temp.Tables(0).Rows
                            Dim rowTemp As DataRow = dr
                            Try

                                Dim post As ISF332Post = New SF332DatabasePost(dr)
                                ' LastScan becomes the largest post timestamp seen, even if the
                                ' post is later dropped as a duplicate.
                                If device.LastScan < post.TimeStamp Then
                                    device.LastScan = post.TimeStamp
                                End If
                                ' Add the post only if it is not present in the list already.
                                If Not lstPosts.Contains(post) Then
                                    lstPosts.Add(post)
                                    dictPostDevice(post) = device
                                End If
                            Catch ex As Exception
                                logg("Exception in bgwSF332 when parsing row to a 322 post. Message: " + ex.Message)
                                ' On a conversion failure, every column's name, value and runtime
                                ' type is logged to show which field did not convert.
                                If rowTemp Is Nothing Then
                                    logg("Row is nothing")
                                Else
                                    Dim sb As StringBuilder = New StringBuilder()
                                    For Each dc As DataColumn In ds_temp.Tables(0).Columns
                                        sb.AppendLine(dc.ColumnName + ": " + rowTemp(dc.ColumnName).ToString() + " (" + rowTemp(dc.ColumnName).GetType().FullName + ")")
                                    Next
                                    logg("row found: " + sb.ToString())
                                End If
                            End Try
                        Next
                    End If
                Catch ex As Exception
                    ' Database errors are only logged; the device keeps whatever LastScan it
                    ' reached before the error.
                    logg("Exception in bgwSF332 when reading files in database, message: " + ex.Message)
                End Try
            End If
        Next

        Return lstPosts
    End Function

End Class

''' <summary>
''' Wraps one file. Parse must run before MachineId, PartNo, TimeStamp, ShouldBeReported or
''' PalletNo, since they slice the loaded text at fixed offsets. Equality is by full path.
''' </summary>
Public Class SF332FilePost
    Implements ISF332Post

    Private data As String
    Private file As IO.FileInfo
    ''' <summary>
    ''' The offsets are zero-based Substring positions; the machine id, for example, is the
    ''' characters at positions 35 through 42.
    ''' </summary>
    Private machine_id_start_pos As Integer = 35, machine_id_length As Integer = 8
    Private part_no_start_pos As Integer = 67, part_no_length As Integer = 15
    Private pallet_no_pos As Integer = 45, pallet_no_length As Integer = 18
    Private date_pos As Integer = 0, date_length As Integer = 8
    Private time_pos As Integer = 9, time_length As Integer = 6
    Private testfile_pos As Integer = 25, testfile_lenght As Integer = 8
    ''' <summary>
    ''' The date at 0–7 and the time at 9–14 are joined with one space, so text shaped "yyyyMMdd
    ''' HHmmss" matches this format.
    ''' </summary>
    Private datetime_parsestring As String = "yyyyMMdd HHmmss"

    Public Sub New(file As IO.FileInfo)
        Me.file = file
    End Sub

    Public Sub Parse() Implements ISF332Post.Parse
        ' Reads the whole file. Text shorter than an offset plus its length makes the accessors
        ' throw, and ParseSF332Files catches that.
        data = My.Computer.FileSystem.ReadAllText(file.FullName)
    End Sub

    Public Function MachineId() As String Implements ISF332Post.MachineId
        Dim strMachineId As String

        ' When StrCompany_id is "1001", the id is the fixed "JH1" and the file text is not read.
        If StrCompany_id = "1001" Then
            strMachineId = "JH1"
        Else
            strMachineId = RTrim(LTrim(data.Substring(machine_id_start_pos, machine_id_length)))
        End If
        Return strMachineId
    End Function

    Public Function PartNo() As String Implements ISF332Post.PartNo
        ' Parse data to find part no.

        ' Remove leading 0's
        Return RemoveLeadingZeros(data.Substring(part_no_start_pos, part_no_length))
    End Function

    Public Function TimeStamp() As Date Implements ISF332Post.TimeStamp

        Dim date_string As String = data.Substring(date_pos, date_length)
        Dim time_string As Object = data.Substring(time_pos, time_length)

        ' ParseExact throws a FormatException when the slices are not digits in that shape.
        Return DateTime.ParseExact(date_string & " " & time_string, datetime_parsestring, CultureInfo.InvariantCulture)
    End Function

    Public Function ShouldBeReported() As Boolean Implements ISF332Post.ShouldBeReported
        ' The eight characters at position 25 mark a test file when nothing remains after
        ' RemoveLeadingZeros.
        Return (RemoveLeadingZeros(data.Substring(testfile_pos, testfile_lenght)) <> "")
    End Function

    Public Function Message() As String Implements ISF332Post.Message
        ' The message sent is the file name, not its content.
        Return file.Name
    End Function

    ''' <summary>
    ''' Other object types fall back to the base comparison by reference.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        If TypeOf obj Is SF332FilePost Then
            Return CType(obj, SF332FilePost).file.FullName = file.FullName
        Else
            Return MyBase.Equals(obj)
        End If
    End Function

    Public Function PalletNo() As String Implements ISF332Post.PalletNo

        ' Returned untrimmed, unlike the machine id.
        Return data.Substring(pallet_no_pos, pallet_no_length)
    End Function

    Public Overrides Function ToString() As String
        Dim sb As StringBuilder = New StringBuilder()
        sb.Append("File: ")
        If (Not IsNothing(file)) Then
            sb.Append(file.FullName)
        Else
            sb.Append("Nothing")
        End If

        ' Before Parse, data is Nothing and nothing follows "Data: ".
        sb.Append(", Data: " + data)

        Return sb.ToString().ToString()
    End Function
End Class

''' <summary>
''' One watched source whose public fields are serialized to and from sf332folders.json; LastScan is
''' the newest file write time or row timestamp handled.
''' </summary>
Public Class SF332Folder
    Public Folder As String
    Public LastScan As DateTime
    Public DatabaseTable As String

    Public Sub New(Folder As String, LastScan As DateTime, DatabaseTable As String)
        Me.Folder = Folder
        Me.LastScan = LastScan
        Me.DatabaseTable = DatabaseTable
    End Sub

    Public Overrides Function ToString() As String
        ' Shows the database table when the folder is empty, followed by LastScan to the second.
        Return IIf(String.IsNullOrEmpty(Me.Folder), Me.DatabaseTable, Me.Folder) & " - " & Me.LastScan.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    Public Function UseFolder() As Boolean
        Return Not String.IsNullOrWhiteSpace(Me.Folder)
    End Function

    Public Function UseDatabase() As Boolean
        ' A device with both a folder and a table is scanned only as a folder.
        Return Not Me.UseFolder And Not String.IsNullOrWhiteSpace(Me.DatabaseTable)
    End Function

End Class

''' <summary>
''' Its public fields are written into the SOAP request header.
''' </summary>
Public Class SecurityHeader
    Inherits System.Web.Services.Protocols.SoapHeader

    Public username As String
    Public password As String
    Public apikey As String

End Class

' This class extends the service1 class, adding the soap header security element to the GetWriteForMessage method.
Public Class Service1WithAuthentication
    Inherits Service1

    ''' <summary>
    ''' A new header is added each time a message writer is created, before the base class builds
    ''' the writer.
    ''' </summary>
    Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter
        'add the security header:
        Dim security As SecurityHeader = New SecurityHeader()
        security.username = "ws_client"
        security.password = "<password>"
        security.apikey = "<api-key>"
        message.Headers.Add(security)

        Return MyBase.GetWriterForMessage(message, bufferSize)
    End Function
End Class

Public Class Opc_connector_update_cycle_time
    Inherits Webservice_Write
    Private Company_id As String
    Private Company_key As String
    Private Machine_id As String
    Private Cycle_time As Double

    Public Sub New(Company_id As String, Company_key As String, machine_id As String, cycle_time As Double)
        Me.Company_id = Company_id
        Me.Company_key = Company_key
        Me.Machine_id = machine_id
        Me.Cycle_time = cycle_time
        Me.TTL = 1
    End Sub

    ''' <summary>
    ''' Success starts True and is set False only by a non-zero call_code or an exception. An empty
    ''' machine id or a negative cycle time is logged and leaves Success True.
    ''' </summary>
    Public Overrides Sub Execute()
        Try
            Me.Success = True

            If (Not String.IsNullOrEmpty(Machine_id)) Then
                ' A cycle time of zero is still sent.
                If (Cycle_time >= 0.0) Then
                    Dim cycle_time_data As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.object_status)
                    cycle_time_data.AddValue("feature", "update_opc_cycle_time")
                    cycle_time_data.AddValue("machine_id", Machine_id)
                    cycle_time_data.AddValue("cycle_time", Cycle_time)
                    cycle_time_data.Timeout = 30000
                    Dim retVal As FensavoReturnData = cycle_time_data.Execute()
                    If (retVal.call_code <> 0) Then
                        Me.Success = False
                    End If
                Else
                    logg("Opc_connector_update_cycle_time - Execute, failed to update cycle time on Machine: " & Machine_id & " and cycle_time: " & Cycle_time & ", cycle_time is less than 0", Machine_id)
                End If
            Else
                logg("Opc_connector_update_cycle_time - Execute, failed to update cycle time on Machine: " & Machine_id & " and cycle_time: " & Cycle_time & ", machine id is empty")
            End If
        Catch ex As Exception
            logg("Opc_connector_update_cycle_time - Execute, failed to update cycle time on Machine: " & Machine_id & " and cycle_time: " & Cycle_time, Machine_id)
            Me.Success = False
        End Try
    End Sub
End Class

Module ExceptionExtension
    <System.Runtime.CompilerServices.Extension()>
    Public Function GetInnerExceptionMessage(ByVal exception As Exception) As String
        ' Starts at the inner exception, so the outer exception's own message is left out; with no
        ' inner exception the result is "".
        Return GetExceptionMessaege(exception.InnerException, 0)
    End Function

    'Recursive function that iterates through the inner exceptions to obtain their message and concatenate to a string
    Private Function GetExceptionMessaege(ByVal exception As Exception, ByVal depth As Integer) As String
        ' Depths 0 to 20 are included, at most 21 lines, each like "exceptionLevel: 0, message: …"
        ' followed by a line break.
        If (depth > 20) Then
            Return ""
        ElseIf Not exception Is Nothing Then
            Return ("exceptionLevel: " & depth & ", message: " & exception.Message & vbCrLf & GetExceptionMessaege(exception.InnerException, depth + 1))
        Else
            Return ""
        End If
    End Function
End Module

Module ExpressionExtension
    ''' <summary>
    ''' Returns the texts between square brackets from start_index on, in order, or Nothing when
    ''' none is found. For "[a]+[b]" from 0 it finds "a" at 1, recurses from 2, finds "b" and
    ''' returns ["a","b"]. An empty "[]" or an unclosed "[" ends the search, so keys after it are
    ''' not returned.
    ''' </summary>
    Public Function GetParameterKeys(ByVal expression As String, ByVal start_index As Integer) As List(Of String)
        If Not String.IsNullOrEmpty(expression) Then
            Dim key_start_pos As Integer = expression.IndexOf("[", start_index)
            If key_start_pos <> -1 Then
                Dim key_end_pos = expression.IndexOf("]", key_start_pos + 1)
                If (key_end_pos <> -1 AndAlso key_end_pos <> key_start_pos + 1) Then
                    Dim key As String = expression.Substring(key_start_pos + 1, key_end_pos - key_start_pos - 1)
                    Dim retval As New List(Of String)
                    retval.Add(key)
                    ' A found "]" index is always below Length, so the recursion restarts at the
                    ' closing bracket and looks for the next "[".
                    If (key_end_pos < (expression.Length)) Then
                        Dim sublist As List(Of String) = GetParameterKeys(expression, key_end_pos)
                        If Not sublist Is Nothing Then
                            retval.AddRange(sublist)
                        End If
                    End If
                    Return retval
                End If
            End If
        End If
        Return Nothing
    End Function

End Module
