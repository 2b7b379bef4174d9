' Keeps a separate loader executable and the client package up to date by downloading zip packages
' over HTTP, unpacking them next to the program and starting the loader as a new process. The
' module fields StrZipURL, StrLocalZipFile, StrLocalExeDir and StrLocalExeFile act as shared
' parameters, so callers set all four before calling check_for_new_file, download_new_file,
' just_check_for_new_file or start_application. Downloads and zip-entry extraction both go through
' Download or ExtractFileFromZip, which start a chain of asynchronous reads in GotData and block
' on the shared event ev until the chain ends. Progress and errors go to a daily log file in the
' current directory rather than to the caller.
Imports System.IO

Public Module Loader
    ''' <summary>
    ''' Defaults to the startup folder; the update routines reassign it before use, and
    ''' start_application relies on its last value.
    ''' </summary>
    Public StrLocalExeDir As String = Application.StartupPath
    Public StrZipURL As String
    Public StrLocalZipFile As String
    Public StrLocalExeFile As String
    ''' <summary>
    ''' Auto-reset, so each WaitOne in Download or ExtractFileFromZip is released by exactly one Set
    ''' from GotData; the shared event means only one copy may run at a time.
    ''' </summary>
    Dim ev As New System.Threading.AutoResetEvent(False)
    ''' <summary>
    ''' Written by GotData on the callback thread and rethrown by the waiting caller after ev is
    ''' signalled; each copy clears it first so an older error is not reported again.
    ''' </summary>
    Dim asyncError As Exception

    ''' <summary>
    ''' Refreshes the loader package first, then points the shared fields at the client package and,
    ''' if that check passes, launches the loader with the company id and the web service host.
    ''' </summary>
    Public Sub update_exe()
        bolUpdate = True
        ' First check and download the zip file
        StrZipURL = "https://www.fensavo.example/Download/client/" & StrCompany_id & "/fensavo_loader.zip"
        StrLocalZipFile = Application.StartupPath & "\fensavo_loader.zip"
        StrLocalExeDir = Application.StartupPath
        StrLocalExeFile = StrLocalExeDir & "\fensavo_loader.exe"
        ' Now check for a new file
        check_for_new_file()

        ' First check and download the zip file
        StrZipURL = "https://www.fensavo.example/Download/client/" & StrCompany_id & "/dratenex.zip"
        StrLocalZipFile = Application.StartupPath & "\dratenex.zip"
        StrLocalExeDir = Application.StartupPath
        StrLocalExeFile = StrLocalExeDir & "\dratenex.exe"

        ' Nothing is downloaded for the client zip here; the loader started below is passed only
        ' the company id and host.
        If just_check_for_new_file() Then
            Try
                logg("New file downloaded, starting Loader.")
                ' Repointed at the loader, so StrLocalExeFile no longer names the client exe after
                ' this branch runs.
                StrLocalExeFile = StrLocalExeDir & "\fensavo_loader.exe"
                Dim p1 As New Process
                With p1.StartInfo
                    .FileName = StrLocalExeFile
                    .WorkingDirectory = StrLocalExeDir
                    .WindowStyle = ProcessWindowStyle.Normal
                    Dim strUrl As String = objws.Url
                    Dim strUri As New Uri(strUrl)
                    .Arguments = StrCompany_id & " " & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped).ToString
                End With
                p1.Start()
                ' bolUpdate is cleared only after Start succeeds; if launching throws it stays
                ' True.
                bolUpdate = False
            Catch ex As Exception
                logg("Error launching the loader " & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Downloads the client zip only when it is missing or the server reports a newer Last-Modified
    ''' date, then launches the loader with just the company id; the zip is not unpacked here.
    ''' </summary>
    Public Sub get_new_version_client()
        ' Kollar upp och laddar ned ifall det är något nytt
        bolUpdate = True
        ' First check and download the zip file
        StrZipURL = "https://www.fensavo.example/Download/client/" & StrCompany_id & "/dratenex.zip"
        StrLocalZipFile = Application.StartupPath & "\dratenex.zip"
        StrLocalExeDir = Application.StartupPath
        StrLocalExeFile = StrLocalExeDir & "\dratenex.exe"
        ' Now check for a new file and download it if necessary
        If download_new_file() Then
            Try
                StrLocalExeFile = StrLocalExeDir & "\fensavo_loader.exe"
                Dim p1 As New Process
                With p1.StartInfo
                    .FileName = StrLocalExeFile
                    .WorkingDirectory = StrLocalExeDir
                    .WindowStyle = ProcessWindowStyle.Normal
                    .Arguments = StrCompany_id
                End With
                p1.Start()
                bolUpdate = False
            Catch ex As Exception
                logg("Error launching the loader " & ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Downloads the loader zip from up to three sources, replaces the existing files with its
    ''' contents, and starts the loader with a command line built from the company id, service host,
    ''' application switch, MAC address and current directory, but only after a version-check call
    ''' returns call_code 0.
    ''' </summary>
    Public Sub get_new_version_loader()
        logg("Entered get_new_version_loader ...")
        Try

            ' Här laddar vi ned filerna

            If Trim(StrDownload_company_id) = "" Then
                StrDownload_company_id = StrCompany_id
            End If

            Dim wcWeb_client As New clsWeb_client
            Dim strUrl As String = objws.Url
            Dim strUri As New Uri(strUrl)

            logg("get_new_version_loader 1): Entered, objws.url [" & objws.Url.ToString & "]")

            logg("get_new_version_loader 2): strUri.AbsoluteUri [" & strUri.AbsoluteUri.ToString & "]")

            logg("get_new_version_loader 3): strUri.Host [" & strUri.Host.ToString & "]")

            logg("get_new_version_loader : strCompany_id was [" & StrCompany_id & "]" & vbCrLf & "Path checked : " &
                 strUri.Scheme & "://" & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped) & "/download/client/" & StrCompany_id & "/fensavo_loader.zip")

            Dim FileDownloaded As Boolean = False
            ' First source is the scheme and host of the web service Url; the zip is saved under a
            ' relative name, so it lands in the current directory.
            Try
                If wcWeb_client.CheckURL(strUri.Scheme & "://" & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped) & "/download/client/" & StrCompany_id & "/fensavo_loader.zip") Then
                    logg("get_new_version_loader, checkURL : " & strUri.Scheme & "://" & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped) & "/download/client/" & StrCompany_id & "/fensavo_loader.zip returned TRUE ...")
                    wcWeb_client.DownloadFile(New Uri(strUri.Scheme & "://" & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped) & "/download/client/" & StrCompany_id & "/fensavo_loader.zip"), "fensavo_loader.zip")
                    FileDownloaded = True
                End If
            Catch ex As Exception
                logg("Exception occured in loader_mod - get_new_version_loader, exception occured when trying to download from first location")
            End Try

            ' Each later source is tried only when every earlier one did not set FileDownloaded,
            ' whether CheckURL returned False or an exception was caught.
            Try
                If FileDownloaded = False Then
                    If wcWeb_client.CheckURL("https://www.fensavolocal.example/download/client/" & StrCompany_id & "/fensavo_loader.zip") Then
                        logg("get_new_version_loader, checkURL : https://www.fensavolocal.example/download/client/" & StrCompany_id & "/fensavo_loader.zip returned TRUE ...")
                        wcWeb_client.DownloadFile(New Uri("https://www.fensavolocal.example/download/client/" & StrCompany_id & "/fensavo_loader.zip"), "fensavo_loader.zip")
                        FileDownloaded = True
                    End If
                End If
            Catch ex As Exception
                logg("Exception occured in loader_mod - get_new_version_loader, exception occured when trying to download from second location")
            End Try

            Try
                If FileDownloaded = False Then
                    If wcWeb_client.CheckURL("https://download.fensavo.example/download/client/" & StrCompany_id & "/fensavo_loader.zip") Then
                        logg("get_new_version_loader, checkURL : wcWeb_client.CheckURL(https://download.fensavo.example/download/client/" & StrCompany_id & "/fensavo_loader.zip returned TRUE ...")
                        wcWeb_client.DownloadFile(New Uri("https://download.fensavo.example/download/client/" & StrCompany_id & "/fensavo_loader.zip"), "fensavo_loader.zip")
                        FileDownloaded = True
                    Else
                        ' The message box appears only when the third CheckURL returns False;
                        ' exceptions from any source are only logged.
                        MsgBox("No loader downloaded, both fensavolocal and fensavocentral unavailable." & vbCrLf & "Check your internet connection and/or security settings.", MsgBoxStyle.Information, "Fensavo")
                    End If
                End If
            Catch ex As Exception
                logg("Exception occured in loader_mod - get_new_version_loader, exception occured when trying to download from third location")
            End Try
            ' Pumps window messages until wcWeb_client no longer reports IsBusy, so extraction
            ' below starts only after that.
            Do While wcWeb_client.IsBusy
                Application.DoEvents()
            Loop

            Try
                ' Här packar vi upp alla filer
                Try
                    ' Unzip all files
                    Dim pth As String = System.IO.Directory.GetCurrentDirectory()
                    Dim zipFilename As String = "fensavo_loader.zip"

                    'Get all the target filenames from the zipfile
                    Dim filesToBeOverwritten As New List(Of String)
                    ' Existing files that the archive will overwrite are collected first, since
                    ' the two-argument ExtractToDirectory throws when a destination file already
                    ' exists.
                    If System.IO.File.Exists(pth & "\" & zipFilename) = True Then
                        Using z As System.IO.Compression.ZipArchive = System.IO.Compression.ZipFile.OpenRead(zipFilename)
                            For Each entry As System.IO.Compression.ZipArchiveEntry In z.Entries
                                Dim destinationPath As String = System.IO.Path.Combine(pth, entry.FullName)
                                ' Entries that resolve outside pth are not deleted, so only files
                                ' inside the program folder are removed.
                                If System.IO.File.Exists(destinationPath) AndAlso IsInsideFolder(pth, destinationPath) Then
                                    filesToBeOverwritten.Add(destinationPath)
                                End If
                            Next
                        End Using
                    End If

                    For Each s As String In filesToBeOverwritten
                        System.IO.File.Delete(s)
                    Next

                    'Now extract the zipfile to the folder
                    System.IO.Compression.ZipFile.ExtractToDirectory(zipFilename, pth)
                Catch ex As Exception
                    logg(ex.Message)
                End Try
            Catch ex As Exception
                logg("Exception occured in loader_mod - get_new_version_loader, exception occured when trying to unzip folder")
            End Try

            Try
                Dim p As New Process
                Dim strAppArgument As String = ""
                ' Any other StrApp value leaves the switch empty, so the argument string then ends
                ' in a trailing space before the options added later.
                Select Case StrApp
                    Case "dratenex"
                        strAppArgument = "/client"
                    Case "fensavo_etouch"
                        strAppArgument = "/etouch"
                    Case "fensavo_dashboard"
                        strAppArgument = "/dashboard"
                End Select
                ' With no company id at all the loader is not started; a looked-up message is
                ' shown through show_three_second_message instead.
                If String.IsNullOrEmpty(StrCompany_id) AndAlso String.IsNullOrEmpty(StrDownload_company_id) Then
                    ' We have not yet got a company-id, do not run until the client is properly registered
                    Dim showmess As String = tlFensavo.Tl(7013)
                    show_three_second_message(showmess, Nothing, Nothing, 3)
                Else


                    Dim jsonSendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.check_version_upgrade)
                    Dim returnData As New FensavoReturnData
                    jsonSendData.AddValue("mac_adress", modShared.get_mac_address())
                    jsonSendData.AddValue("startup_path", Environment.CurrentDirectory)
                    jsonSendData.AddValue("action", "update")
                    jsonSendData.AddValue("update_ordered", False)
                    jsonSendData.AddValue("debug", True)
                    ' Only a call_code of 0 from this version-check request lets the loader start;
                    ' any other value is logged and the launch is skipped.
                    If jsonSendData.Execute().call_code = 0 Then
                        ' We can start, system data is checked
                        logg("Running Fensavo_loader ...")
                        With p
                            .StartInfo.FileName = "fensavo_loader.exe"
                            .StartInfo.WorkingDirectory = System.IO.Directory.GetCurrentDirectory()
                            ' StrCompany_id takes precedence; the download id is used only when
                            ' the company id is empty.
                            If StrCompany_id = "" Then
                                .StartInfo.Arguments = StrDownload_company_id & " " & strUri.Scheme & "://" & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped) & " " & strAppArgument
                            Else
                                .StartInfo.Arguments = StrCompany_id & " " & strUri.Scheme & "://" & strUri.GetComponents(UriComponents.Host, UriFormat.SafeUnescaped) & " " & strAppArgument
                            End If
                            ' The values follow directly after /mac_adress and /path with no
                            ' space, so a path of C:\App gives the argument "/pathC:\App"; a path
                            ' containing spaces is not quoted.
                            .StartInfo.Arguments += " /mac_adress" & modShared.get_mac_address() & ""
                            .StartInfo.Arguments += " /path" & Environment.CurrentDirectory & ""
                            logg("Running loader with [" & StrDownload_company_id & "] as company_id and address [" & strUri.Scheme & "://" & strUri.GetComponents(UriComponents.HostAndPort, UriFormat.SafeUnescaped) & "] and arguments [" & .StartInfo.Arguments & "] ...")
                            .Start()
                        End With
                    Else
                        logg("Prevented update software since system-data could not be updated.")
                    End If
                End If
            Catch ex As Exception
                logg("Exception occured in loader_mod - get_new_version_loader, exception occured when trying to run fensavo_loader")
            End Try

        Catch ex As Exception
            logg("Errors occurred in get_new_version_loader, message : " & ex.Message)
        Finally
            logg("Exited get_new_version_loader ...")
        End Try

    End Sub
    ''' <summary>
    ''' Always downloads the zip at StrZipURL, whether or not a local copy exists, then unpacks it
    ''' into StrLocalExeDir; the result says whether the download and the date save both succeeded,
    ''' not whether extraction worked.
    ''' </summary>
    Public Function check_for_new_file() As Boolean

        Dim bolDownloaded = False
        Dim bolFile_downloaded = False
        ' Both branches do the same work and differ only in their log text.
        If (Not System.IO.File.Exists(StrLocalZipFile)) Then
            Try
                bolDownloaded = True
                logg("Downloading from " & StrZipURL & ", to " & StrLocalZipFile)
                Download(StrZipURL, StrLocalZipFile)
                bolFile_downloaded = True
                ' A failure here, after the download, sets bolDownloaded to False while
                ' bolFile_downloaded stays True, so the zip is still extracted yet the function
                ' returns False.
                SaveSetting(Application.ProductName, "Settings", "ZipLastModified", GetFileDateTime(StrZipURL).ToString)
            Catch ex As Exception
                logg("Error downloading " & ex.Message)
                bolDownloaded = False
            End Try
        Else
            Try
                bolDownloaded = True
                logg("Downloading from " & StrZipURL & ", to " & StrLocalZipFile)
                Download(StrZipURL, StrLocalZipFile)
                bolFile_downloaded = True
                SaveSetting(Application.ProductName, "Settings", "ZipLastModified", GetFileDateTime(StrZipURL).ToString)
            Catch ex As Exception
                logg("Error downloading the new version " & ex.Message)
                bolDownloaded = False
            End Try
        End If
        If bolFile_downloaded Then
            ' Unzip all files
            Dim zipin As New ICSharpCode.SharpZipLib.Zip.ZipFile(StrLocalZipFile)
            Dim zipEnumerator As System.Collections.IEnumerator
            zipEnumerator = zipin.GetEnumerator()
            Try
                ' StrLocalExeDir is created if missing, because the extraction passes below write
                ' directly into it.
                If Not System.IO.Directory.Exists(StrLocalExeDir) Then
                    System.IO.Directory.CreateDirectory(StrLocalExeDir)
                End If

                ' First pass creates directory entries so the second pass can write files into
                ' them; entries resolving outside StrLocalExeDir are skipped in both passes.
                Do While zipEnumerator.MoveNext()
                    Dim zi As ICSharpCode.SharpZipLib.Zip.ZipEntry = CType(zipEnumerator.Current, ICSharpCode.SharpZipLib.Zip.ZipEntry)
                    If zi.IsDirectory AndAlso IsInsideFolder(StrLocalExeDir, StrLocalExeDir & "\" & zi.Name) Then
                        System.IO.Directory.CreateDirectory(StrLocalExeDir & "\" & zi.Name)
                    End If
                Loop

                ' Rewinds the SharpZipLib enumerator so the same entries can be walked again for
                ' files.
                zipEnumerator.Reset()

                Do While zipEnumerator.MoveNext()
                    Dim zi As ICSharpCode.SharpZipLib.Zip.ZipEntry = CType(zipEnumerator.Current, ICSharpCode.SharpZipLib.Zip.ZipEntry)
                    If Not zi.IsDirectory AndAlso IsInsideFolder(StrLocalExeDir, StrLocalExeDir & "\" & zi.Name) Then
                        ' Extraction errors for one entry are logged inside ExtractFileFromZip, so
                        ' the loop moves on to the next entry.
                        ExtractFileFromZip(zipin.GetInputStream(zi), StrLocalExeDir & "\" & zi.Name)
                        logg("Extracting file " & StrLocalExeDir & "\" & zi.Name)
                    End If
                Loop

            Catch ex As Exception
                logg("Error extracting zip data " & ex.Message)
            Finally
                zipin.Close()
            End Try

        End If

        If bolDownloaded Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Downloads only when the local zip is missing or the server date is newer than the stored
    ''' ZipLastModified value, and returns True only when a download actually ran without error.
    ''' </summary>
    Public Function download_new_file() As Boolean

        Dim bolDownloaded = False

        If (Not System.IO.File.Exists(StrLocalZipFile)) Then
            Try
                bolDownloaded = True
                Download(StrZipURL, StrLocalZipFile)
                SaveSetting(Application.ProductName, "Settings", "ZipLastModified", GetFileDateTime(StrZipURL).ToString)
            Catch ex As Exception
                logg("Error downloading " & ex.Message)
                bolDownloaded = False
            End Try
        Else
            Try
                ' The stored text is compared with the server Date, defaulting to
                ' DateTime.MinValue when nothing was saved; GetFileDateTime is called again to
                ' save, so that is a second request.
                If GetSetting(Application.ProductName, "Settings", "ZipLastModified", DateTime.MinValue.ToString()) < GetFileDateTime(StrZipURL) Then
                    bolDownloaded = True
                    Download(StrZipURL, StrLocalZipFile)
                    SaveSetting(Application.ProductName, "Settings", "ZipLastModified", GetFileDateTime(StrZipURL).ToString)
                End If
            Catch ex As Exception
                logg("Error downloading the new version " & ex.Message)
                bolDownloaded = False
            End Try
        End If
        If bolDownloaded Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Both branches set the flag and nothing in the Try blocks can throw, so the result is True
    ''' whether or not the local zip exists; no network access happens.
    ''' </summary>
    Public Function just_check_for_new_file() As Boolean

        Dim bolDownloaded = False

        ' Just do a check if there is a file to download
        If (Not System.IO.File.Exists(StrLocalZipFile)) Then
            Try
                bolDownloaded = True
            Catch ex As Exception
                logg("Error downloading " & ex.Message)
            End Try
        Else
            Try
                bolDownloaded = True
            Catch ex As Exception
                logg("Error downloading the new version " & ex.Message)
            End Try
        End If
        If bolDownloaded Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Starts whatever StrLocalExeFile and StrLocalExeDir were last set to; launch failures are
    ''' logged, not thrown.
    ''' </summary>
    Public Sub start_application()

        Try
            ' Now run it
            Dim p1 As New Process
            With p1.StartInfo
                .FileName = StrLocalExeFile
                .WorkingDirectory = StrLocalExeDir
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            p1.Start()
        Catch ex As Exception
            logg("Error launching the application " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Blocks the caller until GotData has copied the whole response body into FileName, then
    ''' rethrows any error the callback recorded.
    ''' </summary>
    Private Sub Download(ByVal Url As String, ByVal FileName As String)
        Dim state As New State
        Try
            ' FileMode.Create truncates an existing file, so a failed download leaves a partial or
            ' empty zip in place.
            state.OutputStream = New System.IO.FileStream(FileName, System.IO.FileMode.Create)

            ' Connect to the remote file and start downloading it.
            Dim req As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(Url), System.Net.HttpWebRequest)
            req.Method = "GET"
            state.Response = DirectCast(req.GetResponse(), System.Net.HttpWebResponse)
            state.InputStream = state.Response.GetResponseStream()
            ' Asynchronously read the first chunk. GotData will be called back when
            ' the first chunk of data is available
            asyncError = Nothing
            ' Starts the read chain; GotData schedules each following chunk itself, so nothing
            ' here loops.
            state.InputStream.BeginRead(state.Data, 0, state.Data.Length, AddressOf GotData, state)
            ' Waits for GotData to signal the end of the stream or an error; streams are closed by
            ' GotData on that path.
            ev.WaitOne()
            If asyncError IsNot Nothing Then
                Throw asyncError
            End If
        Catch ex As Exception
            ' Reached when the request fails before the read chain starts or the callback recorded
            ' an error; closing here covers the first case, where GotData never ran.
            If state.OutputStream IsNot Nothing Then
                state.OutputStream.Close()
            End If
            If state.Response IsNot Nothing Then
                state.Response.Close()
            End If
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Issues a full GET and returns the Last-Modified header of the response, closing it without
    ''' reading the body.
    ''' </summary>
    Private Function GetFileDateTime(ByVal URL As String) As Date

        Try

            Dim Req As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(URL), System.Net.HttpWebRequest)
            Req.Method = "GET"
            Dim Response As System.Net.HttpWebResponse = DirectCast(Req.GetResponse, System.Net.HttpWebResponse)
            Dim LastModified As Date = Response.LastModified
            Response.Close()
            Return LastModified

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Callback for each asynchronous read: it writes the chunk and schedules the next read, and on
    ''' end of stream or error closes the streams and releases the waiting caller.
    ''' </summary>
    Private Sub GotData(ByVal ar As IAsyncResult)
        Dim state As State = DirectCast(ar.AsyncState, State)
        Try
            ' EndRead returns 0 at end of stream; for a 20000-byte body the calls return 8192,
            ' 8192 and 3616 and then 0, which ends the chain.
            Dim read As Integer = state.InputStream.EndRead(ar)

            ' A positive count keeps the chain going and returns early, so cleanup and ev.Set run
            ' only once per copy.
            If (read > 0) Then
                state.OutputStream.Write(state.Data, 0, read)
                state.InputStream.BeginRead(state.Data, 0, state.Data.Length, AddressOf GotData, state)
                Exit Sub
            End If
        Catch ex As Exception
            asyncError = ex
        End Try

        ' Reached after end of stream or a caught exception; in the error case asyncError is
        ' already set before the waiter wakes.
        state.OutputStream.Close()
        If Not state.DontCloseInputStream AndAlso state.InputStream IsNot Nothing Then
            state.InputStream.Close()
        End If

        If state.Response IsNot Nothing Then
            state.Response.Close()
        End If
        ev.Set()

    End Sub

    ''' <summary>
    ''' Copies one zip entry stream to FileName through the same GotData chain as Download; errors
    ''' are logged, not thrown, so callers continue with the next entry.
    ''' </summary>
    Private Sub ExtractFileFromZip(ByVal Input As System.IO.Stream, ByVal FileName As String)
        Try
            Dim state As New State
            ' The entry stream belongs to the zip file, so GotData must leave it open for zipin to
            ' close later.
            state.DontCloseInputStream = True
            state.OutputStream = New System.IO.FileStream(FileName, System.IO.FileMode.Create)
            state.InputStream = Input

            asyncError = Nothing
            state.InputStream.BeginRead(state.Data, 0, state.Data.Length, AddressOf GotData, state)

            ev.WaitOne()
            If asyncError IsNot Nothing Then
                Throw asyncError
            End If

        Catch ex As Exception
            logg("Error ExtractFileFromZip, " & ex.Message)
        End Try

    End Sub

    Private Function IsInsideFolder(ByVal folder As String, ByVal path As String) As Boolean
        ' Adding one separator to the normalised root keeps sibling folders out: with folder
        ' C:\App, the path C:\App2\x.dll does not start with "C:\App\", and C:\App\..\x.dll
        ' resolves to C:\x.dll and is rejected too.
        Dim root As String = System.IO.Path.GetFullPath(folder.TrimEnd("\"c) & System.IO.Path.DirectorySeparatorChar)
        Return System.IO.Path.GetFullPath(path).StartsWith(root, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Appends one timestamped line to a per-day log in the current directory; every error is
    ''' swallowed, so logging never interrupts an update.
    ''' </summary>
    Private Sub logg(logg_data As String)
        Dim fs As FileStream
        Try
            Dim pth As String = System.IO.Directory.GetCurrentDirectory()
            ' The name is the year followed by the unpadded day of year, so one file collects all
            ' lines written on the same day.
            pth = pth & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_fensavo_loader_logg.txt"
            fs = New FileStream(pth, FileMode.Append, FileAccess.Write)
            Dim wrt_stream As New StreamWriter(fs)
            wrt_stream.WriteLine(Now & " - " & logg_data)
            ' Closing the writer also closes fs, so the file handle is released after each line.
            wrt_stream.Close()
            fs = Nothing
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' One copy job for GotData: the chunks read from InputStream into Data are written to
    ''' OutputStream until the input ends; Response, if any, is closed then.
    ''' </summary>
    Private Class State
        ''' <summary>
        ''' Data(8191) gives an 8192-byte buffer, the largest chunk each BeginRead can return.
        ''' </summary>
        Public Data(8191) As Byte
        Public InputStream As System.IO.Stream
        Public OutputStream As System.IO.Stream
        Public Response As System.Net.HttpWebResponse
        ''' <summary>
        ''' Set for zip entries, whose streams are owned by the archive; download streams use the
        ''' default False and are closed when the copy ends.
        ''' </summary>
        Public DontCloseInputStream As Boolean = False
    End Class

End Module
