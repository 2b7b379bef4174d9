' Brilatix against a server that has no dratenex.zip for the company id (404 there, and the
' fallback host does not answer): a part of BrilatixTests, whose updater and tiny client it uses.
Imports System.IO

Partial Public Class BrilatixTests

    <Fact>
    Public Sub A_server_without_the_zip_starts_the_client_already_in_the_folder()
        Dim folder = NewFolder()
        Try
            File.WriteAllBytes(Path.Combine(folder, "dratenex.exe"), TinyClient(folder))
            Using server As New ZipServer("2002", Text.Encoding.ASCII.GetBytes("not asked for"))
                RunUpdater(folder, server.Url & " 3003 /etouch")
                Assert.Contains("/download/client/3003/dratenex.zip", server.Paths)
            End Using

            Assert.Contains("Errors occurred in the download, message : ", LogText(folder))
            Assert.Equal("/etouch", File.ReadAllText(Path.Combine(folder, "started_with.txt")))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
