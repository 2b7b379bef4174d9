''' <summary>
''' Shows a PDF on a dashboard and reloads it only when the file's bytes change. After initialize
''' stores the query, data source and fixed address, LoadData or UpdateData calls load_data, which
''' sets strFilePath from the first cell of a supplied DataSet, from the fixed address, or from the
''' first cell of a query result. UpdateObject then opens that file, hashes it with SHA-256,
''' compares the hash with the stored one, and reloads the viewer only on a difference, keeping the
''' scroll position. So load_data must run before UpdateObject for a new path to take effect. Mouse
''' events on the control are raised again as object_mouse_down, object_mouse_move and
''' object_mouse_up so the host can handle them.
''' </summary>
Public Class ucDashboard_pdf_viewer
    Implements IDashboardObject

    Public Event update_position_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)
    Public Event open_settings()
    Public Event save_settings()
    Public Event splitter_setting_updated(position As Integer)
    Public Event button_remove_object_pressed()
    Public Event header_setting_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)
    Public Event ObjectClicked As IDashboardObject.ObjectClickedEventHandler Implements IDashboardObject.ObjectClicked
    Public Event object_mouse_down(sender As Object, e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As System.Windows.Forms.MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As System.Windows.Forms.MouseEventArgs)

    Private lngTimestamp As Long
    Dim strSql_query As String
    Dim strDatasource As String
    Dim strAddress As String = ""
    Dim strFilePath As String
    ''' <summary>
    ''' These keep the scroll position between calls, so a reloaded document opens where the user
    ''' left it.
    ''' </summary>
    Dim dblPdf_vScroll As Double
    Dim dblPdf_hScroll As Double
    ''' <summary>
    ''' This stays Nothing until the first load and is set back to Nothing on any failure, so the
    ''' next UpdateObject always reloads.
    ''' </summary>
    Dim currentHash() As Byte


    ''' <summary>
    ''' A single hasher instance is reused for every UpdateObject call.
    ''' </summary>
    Dim hashCreator As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create()

    Private bolObjectVisibleInCurrentLayer As Boolean = True
    Private bolUseDashboardDataSource As Boolean = False
    Public bolUseDashboardStatusViewClient As Boolean = False

    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' ParentForm must be set here, or the assignment throws; hiding the object hides its
            ' whole parent form.
            Me.ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property

    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property

    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property

    Sub initialize(ByVal sql As String, ByVal datasource As String, ByVal address As String)
        strSql_query = sql
        strDatasource = datasource
        strAddress = address

        ' Fit-to-visible zoom is set once, on initialize, not on each reload.
        PdfViewer.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible

    End Sub

    Sub before_initial_scaling()

    End Sub

    Sub apply_layout()

    End Sub

    Sub apply_forced_layout()

    End Sub

    Function save_user_specific_settings() As String
        Return ""
    End Function

    Function load_settings(ByVal settings() As String) As Integer
        ' This returns 7 whatever the settings array holds; the array is only measured.
        Dim index As Integer = 7

        Dim arrayLength As Integer = settings.Length

        Return index
    End Function

    Function get_xmlLayout1() As Object
        Return ""
    End Function
    Function get_xmlLayout2() As Object
        Return strAddress
    End Function

    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)

    End Sub

    Sub load_data(Optional ByVal obj As Object = Nothing)
        Try
            ' A supplied DataSet wins over both the address and the query.
            If obj IsNot Nothing Then
                Dim data As DataSet = CType(obj, DataSet)
                ' A DataSet with no table or no row throws here, and the catch below clears the
                ' path.
                strFilePath = CStr(data.Tables(0).Rows(0).Item(0))
            Else
                ' An empty address means the path must come from the stored query.
                If strAddress = "" Then
                    Dim sql_query As String = replace_query_day_tags(strSql_query)
                    Dim dtDataSet As DataSet

                    dtDataSet = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, sql_query, strDatasource)

                    ' With no result row the path becomes "", which makes the next UpdateObject
                    ' close the open document.
                    If dtDataSet IsNot Nothing AndAlso dtDataSet.Tables.Count > 0 AndAlso dtDataSet.Tables(0).Rows.Count > 0 Then
                        strFilePath = CStr(dtDataSet.Tables(0).Rows(0).Item(0))
                    Else
                        strFilePath = ""
                    End If
                Else
                    strFilePath = strAddress
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_pdf_viewer - load_data, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' On any failure the path is cleared, so the viewer is emptied rather than left on a
            ' stale file.
            strFilePath = ""
        End Try
    End Sub

    ''' <summary>
    ''' The parameter is untyped, hence the CStr calls. Each tag becomes a quoted timestamp, for
    ''' example &lt;%today_end%&gt; becomes the current day followed by " 23:59:59" in single
    ''' quotes. Yesterday tags use Now minus one day, so on the first of a month they fall on the
    ''' previous month's last day. On error the query is returned as it came in.
    ''' </summary>
    Private Function replace_query_day_tags(ByVal sql_query) As String
        Try

            sql_query = CStr(sql_query).Replace("<%today_start%>", "'" & Now.ToString("yyyy-MM-dd") & " 00:00:00'")
            sql_query = CStr(sql_query).Replace("<%today_end%>", "'" & Now.ToString("yyyy-MM-dd") & " 23:59:59'")
            sql_query = CStr(sql_query).Replace("<%yesterday_start%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00'")
            sql_query = CStr(sql_query).Replace("<%yesterday_end%>", "'" & Now.AddDays(-1).ToString("yyyy-MM-dd") & " 23:59:59'")

            Return CStr(sql_query)

        Catch ex As Exception
            Return CStr(sql_query)
        End Try
    End Function

    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject
        Dim fileStream As System.IO.FileStream = Nothing
        Try
            If strFilePath <> "" Then
                ' The check ignores case, so a name ending in ".PDF" is kept as it is.
                If strFilePath.EndsWith(".pdf", StringComparison.OrdinalIgnoreCase) = False Then
                    ' For example, "report" becomes "report.pdf".
                    strFilePath += ".pdf"
                End If

                ' A missing file leaves the current document and stored hash untouched.
                If System.IO.File.Exists(strFilePath) Then

                    fileStream = New System.IO.FileStream(strFilePath, IO.FileMode.Open, IO.FileAccess.Read)
                    Dim newHash() As Byte

                    ' Hashing reads the stream to its end, which is why the position is reset
                    ' before loading.
                    newHash = hashCreator.ComputeHash(fileStream)

                    ' Equal content skips the reload, so the view keeps its place without closing
                    ' and reopening.
                    If Not compareHash(currentHash, newHash) Then

                        'update pdf here
                        currentHash = newHash
                        ' The hash is already stored at this point; if loading throws, the catch
                        ' resets it so a retry happens.
                        If PdfViewer.IsDocumentOpened Then
                            ' Positions are saved only when a document is open; on the first load
                            ' the fields are still 0.
                            dblPdf_vScroll = PdfViewer.VerticalScrollPosition
                            dblPdf_hScroll = PdfViewer.HorizontalScrollPosition
                            PdfViewer.CloseDocument()
                        End If
                        fileStream.Position = 0
                        PdfViewer.LoadDocument(fileStream)
                        ' The Double fields are narrowed to Single for the viewer's properties.
                        PdfViewer.VerticalScrollPosition = CSng(dblPdf_vScroll)
                        PdfViewer.HorizontalScrollPosition = CSng(dblPdf_hScroll)
                    End If
                End If
            Else
                ' An empty path means nothing to show, so any open document is closed.
                If PdfViewer.IsDocumentOpened Then

                    PdfViewer.CloseDocument()
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucDashboard_pdf_viewer - update_control, Exception: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Clearing the hash forces a reload on the next call even if the file has not changed.
            currentHash = Nothing
            If PdfViewer.IsDocumentOpened Then

                PdfViewer.CloseDocument()
            End If
        Finally
            ' The stream is closed on every path, including when the file was unchanged.
            If fileStream IsNot Nothing Then
                fileStream.Close()
                fileStream.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Two Nothing arrays count as equal, and exactly one Nothing counts as different. After that
    ''' the arrays must match in length and then byte by byte. For example, the first call compares
    ''' Nothing with a 32-byte hash, so it returns False and the document loads.
    ''' </summary>
    Private Function compareHash(ByRef hash1() As Byte, ByRef hash2() As Byte) As Boolean
        'https://stackoverflow.com/questions/49950390/comparing-two-byte-arrays-in-net
        Try
            If (hash1 Is Nothing) Xor (hash2 Is Nothing) Then
                Return False
            End If
            ' And evaluates both sides, but both are plain Nothing checks, so nothing can throw.
            If (hash1 Is Nothing) And (hash2 Is Nothing) Then Return True
            If hash1.Length <> hash2.Length Then Return False
            For idx As Integer = 0 To hash2.Length - 1
                If hash1(idx) <> hash2(idx) Then Return False
            Next
            Return True

        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - compare_hash, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try
    End Function

    Public Sub open_settings_window()


    End Sub

    ''' <summary>
    ''' The original sender and event arguments are passed through unchanged, so handlers see the
    ''' same coordinates this control received.
    ''' </summary>
    Private Sub move_control_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Try

            RaiseEvent object_mouse_down(sender, e)

        Catch ex As Exception
            logg("exception in ucDashboard_object_template - move_control_MouseDown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub move_control_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            RaiseEvent object_mouse_move(sender, e)
        Catch ex As Exception
            logg("exception in ucDashboard_object_template - move_control_MouseMove, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub move_control_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Try
            RaiseEvent object_mouse_up(sender, e)

        Catch ex As Exception
            logg("exception in ucDashboard_object_template - move_control_MouseUp, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu

    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu

    End Sub
End Class
