''' <summary>
''' Keeps a list of server entries (description, address, a hidden selected flag, company id) in a
''' grid backed by one DataTable and stored in a text file in the current directory. load_servers
''' parses the file into Server_Item objects and refills the table. Each Save or Delete writes the
''' whole table back through save_table_to_file. intEdit_row_handle decides whether Save adds a row
''' or overwrites the row picked by Edit. An entry described as "&lt;Default&gt;" needs no address;
''' Test calls a fixed local server for it and the typed address for any other entry.
''' </summary>
Public Class frmServer_items
    Dim dtTable As New DataTable
    ''' <summary>
    ''' The name has no folder, so both reading and writing resolve it against the process's current
    ''' directory, not the executable's folder.
    ''' </summary>
    Dim strFile As String = "fensavo_server_addresses.txt"
    ''' <summary>
    ''' -1 means Save adds a new row; btnEdit sets a grid row handle here, and both btnReset and
    ''' btnSave set it back to -1.
    ''' </summary>
    Dim intEdit_row_handle As Integer = -1


    Private Sub frmServer_items_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        modShared.CenterForm(Me, Owner)

        ' The columns are created once, before the first load_servers binds the table, so later
        ' reloads only clear and refill rows.
        dtTable.Columns.Add("description", Type.GetType("System.String"))
        dtTable.Columns.Add("address", Type.GetType("System.String"))
        dtTable.Columns.Add("selected", Type.GetType("System.Boolean"))
        dtTable.Columns.Add("company_id", Type.GetType("System.String"))

        load_servers()
    End Sub

    Private Sub load_servers()
        Try
            Dim lstServerItems = New List(Of Server_Item)
            ' The rows are cleared first because btnSave calls this again after every save;
            ' without it the table would hold every row twice.
            dtTable.Rows.Clear()

            'check if file exists
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & strFile) Then
                Dim arrLines = System.IO.File.ReadAllLines(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & strFile)
                If arrLines IsNot Nothing Then
                    If arrLines.Length > 0 Then
                        'process each line in file and create items
                        For Each strLine In arrLines
                            ' Only lines that split into exactly 3 or 4 parts become items. Other
                            ' lines, blank ones included, are dropped without a log entry. A
                            ' 3-part line gets an empty company id.
                            Dim arrLine_parts = strLine.Split(Server_Item.Separator)

                            If arrLine_parts IsNot Nothing Then
                                Try
                                    If arrLine_parts.Length = 3 Then
                                        ' A third field that CBool cannot parse throws. That line is
                                        ' logged and skipped, and the other lines still load.
                                        lstServerItems.Add(New Server_Item(arrLine_parts(0), arrLine_parts(1), CBool(arrLine_parts(2)), ""))
                                    ElseIf arrLine_parts.Length = 4 Then
                                        ' The first two parts go into the constructor slots that
                                        ' btnSave and save_table_to_file fill with address and
                                        ' description, in that order.
                                        lstServerItems.Add(New Server_Item(arrLine_parts(0), arrLine_parts(1), CBool(arrLine_parts(2)), arrLine_parts(3)))
                                    End If
                                Catch exLine As InvalidCastException
                                    modShared.logg("Exception in frmServer_items - load_servers, line skipped, message: " & exLine.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                End Try

                            End If
                        Next

                        'add items to table
                        For Each item In lstServerItems
                            Dim newRow = dtTable.NewRow
                            newRow("description") = item.Description
                            newRow("address") = item.Address
                            newRow("selected") = item.Selected
                            newRow("company_id") = item.Company_id
                            dtTable.Rows.Add(newRow)
                        Next

                    End If
                End If
            End If

            'load the grid
            gcServer.DataSource = dtTable
            ' The selected flag is loaded and saved but hidden, so a user never sees or changes it
            ' here.
            gvServer.Columns("selected").Visible = False
            gvServer.Columns("selected").Caption = "Selected"
            gvServer.Columns("address").Caption = "Address"
            gvServer.Columns("description").Caption = "Description"
        Catch ex As Exception
            modShared.logg("Exception in frmServer_items - load_servers, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtAddress.Text = ""
        txtDescription.Text = ""
        txtCompany_id.Text = ""
        txtDescription.Enabled = True
        txtAddress.Enabled = True
        intEdit_row_handle = -1
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If String.IsNullOrEmpty(txtAddress.Text) Then
                ' An empty address is allowed only for the "<Default>" entry. For it the fields
                ' are enabled again, because btnEdit disables them when it loads that entry.
                If txtDescription.Text <> "<Default>" Then
                    MsgBox("Address is empty.", MsgBoxStyle.Exclamation, "Address")
                    Exit Sub
                Else
                    txtDescription.Enabled = True
                    txtAddress.Enabled = True
                End If

            End If
            If String.IsNullOrEmpty(txtDescription.Text) Then
                MsgBox("Description is empty.", MsgBoxStyle.Exclamation, "Description")
                Exit Sub
            End If

            ' A "<Default>" entry is always stored with an empty address, even if one was typed.
            If txtDescription.Text = "<Default>" Then
                txtAddress.Text = ""
            End If
            ' A new item starts with selected False. On an edit the flag is not written back, so
            ' the row keeps its existing value.
            Dim newItem = New Server_Item(txtAddress.Text, txtDescription.Text, False, txtCompany_id.Text)

            txtAddress.Text = ""
            txtDescription.Text = ""
            txtCompany_id.Text = ""

            If intEdit_row_handle = -1 Then
                'new entry
                Dim newRow = dtTable.NewRow
                newRow("description") = newItem.Description
                newRow("address") = newItem.Address
                newRow("selected") = newItem.Selected
                newRow("company_id") = newItem.Company_id
                dtTable.Rows.Add(newRow)
            Else
                'edit
                gvServer.SetRowCellValue(intEdit_row_handle, "description", newItem.Description)
                gvServer.SetRowCellValue(intEdit_row_handle, "address", newItem.Address)
                gvServer.SetRowCellValue(intEdit_row_handle, "company_id", newItem.Company_id)
            End If
            ' The handle is cleared before the reload, because load_servers rebuilds the rows and
            ' any old handle may then point at a different row.
            intEdit_row_handle = -1
            ' If the save throws, the exception reaches the Catch below. It is logged there and
            ' the reload does not run, so the grid keeps the unsaved change.
            save_table_to_file()
            load_servers()

        Catch ex As Exception
            modShared.logg("Exception in frmServer_items - btnSave_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub save_table_to_file()
        Try
            If gcServer.DataSource IsNot Nothing Then
                ' This local shadows the form field. It reads the table through the grid's
                ' DataSource, which is the same table load_servers bound.
                Dim dtTable As DataTable = gcServer.DataSource
                If dtTable IsNot Nothing Then
                    Dim lstServerItems = New List(Of Server_Item)
                    'get items
                    For Each row As DataRow In dtTable.Rows
                        lstServerItems.Add(New Server_Item(row("address"), row("description"), row("selected"), row("company_id")))
                    Next

                    'save to file
                    If System.IO.File.Exists(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & strFile) Then
                        ' Deleting, creating an empty file and then appending leaves the file
                        ' holding exactly one line per table row; an empty table leaves an empty
                        ' file, which loads as zero rows.
                        System.IO.File.Delete(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & strFile)
                    End If

                    'Create a file to write to.
                    System.IO.File.Create(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & strFile).Dispose()

                    Using sw As IO.StreamWriter = IO.File.AppendText(My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & strFile)
                        For Each item In lstServerItems
                            sw.WriteLine(item.ToFileRow)
                        Next
                    End Using
                End If
            End If

        Catch ex As Exception
            modShared.logg("Exception in frmServer_items - save_table_to_file, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("The server list could not be saved." & vbCrLf & "Error: " & ex.Message, MsgBoxStyle.Exclamation, "Save")
            ' The rethrow lets btnSave and btnDelete see the failure, after the user has already
            ' been shown the message here.
            Throw
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' OK and Cancel both only close the form. Save and Delete have already written the file,
        ' so Cancel does not undo them.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvServer.SelectedRowsCount > 0 Then
                Dim ultimatResult As Int32 = MessageBox.Show("Are you sure you want to remove the server?", "Server", MessageBoxButtons.YesNo)
                If ultimatResult = DialogResult.No Then
                    Exit Sub
                End If
                If ultimatResult = DialogResult.Yes Then
                    ' The rows leave the bound table and the file is rewritten. No reload follows,
                    ' so the grid shows the table as it stands.
                    gvServer.DeleteSelectedRows()
                    save_table_to_file()
                End If
            Else
                MsgBox("Please select a server to remove.", MsgBoxStyle.Exclamation, "Server")
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmServer_items - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvServer.SelectedRowsCount > 0 Then
                ' Only the first selected row is taken for editing when several are selected.
                intEdit_row_handle = gvServer.GetSelectedRows()(0)
                txtAddress.Text = gvServer.GetRowCellValue(intEdit_row_handle, "address")
                txtDescription.Text = gvServer.GetRowCellValue(intEdit_row_handle, "description")
                txtCompany_id.Text = gvServer.GetRowCellValue(intEdit_row_handle, "company_id")
                ' The "<Default>" entry is locked so its description and empty address cannot be
                ' changed; btnReset or a Save unlocks the fields.
                If txtDescription.Text = "<Default>" Then
                    txtDescription.Enabled = False
                    txtAddress.Enabled = False
                Else
                    txtDescription.Enabled = True
                    txtAddress.Enabled = True
                End If

            Else
                MsgBox("Select a row to edit.", MsgBoxStyle.Information, "Edit")
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmServer_items - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        Try
            ' The address check is skipped for "<Default>" because its test goes to a fixed local
            ' server and not to the typed address.
            If txtDescription.Text <> "<Default>" Then
                If String.IsNullOrEmpty(txtAddress.Text) Then
                    MsgBox("Please enter an address to the server.", MsgBoxStyle.Information, "Address")
                    Exit Sub
                End If
            End If


            Dim wsService1 = New Service1
            Dim strServerAddress = wsService1.Url
            If txtDescription.Text <> "<Default>" Then
                strServerAddress = txtAddress.Text
            Else
                strServerAddress = "http://localserver.example"
            End If
            wsService1.Url = strServerAddress & Server_Item.Address_stub
            ' The timeout is in milliseconds, so 10000 gives the test call at most ten seconds
            ' before it throws into the Catch below.
            wsService1.Timeout = 10000

            ' The typed company id is sent even when it is empty; the reply text tells which case
            ' the server saw.
            Dim strResult = wsService1.fensavo_verify_webservice_connection_with_company(txtCompany_id.Text)
            ' Any non-empty reply counts as a connection; only "ok" and "ok, no company supplied"
            ' are treated as known answers, and every other text is reported as an unknown company
            ' id.
            If Not String.IsNullOrEmpty(strResult) Then
                If strResult = "ok" Then
                    MsgBox("Connection established to fensavo server." & vbCrLf & "Company id exists.", MsgBoxStyle.Information, "Connected")
                ElseIf strResult = "ok, no company supplied" Then
                    MsgBox("Connection established to fensavo server." & vbCrLf & "No company id supplied.", MsgBoxStyle.Information, "Connected")
                Else
                    MsgBox("Connection established to fensavo server." & vbCrLf & "Company id not found.", MsgBoxStyle.Information, "Connected")
                End If

            Else
                MsgBox("Failed to establish connection.", MsgBoxStyle.Exclamation, "Connection failed")
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmServer_items - btnTest_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Timeouts and unreachable servers come out as exceptions, so they are shown here and
            ' not by the "Failed to establish connection" branch above.
            MsgBox("Connection failed!" & vbCrLf & "Error: " & ex.Message)
        End Try


    End Sub

End Class
