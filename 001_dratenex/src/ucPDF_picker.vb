' Lets the user pick one PDF record from a search lookup filled from a web-service dataset, and
' upload a new PDF from disk. On load and after each upload attempt, load_pdfs fetches the records
' and add_pdfs_to_grid_look_up rebinds the lookup, putting a placeholder row with record_no -1 at
' the top and selecting the first row. SelectedId, SelectedIndex and Count read and write the
' lookup's edit value and popup view, while the display-text handlers show the placeholder text in
' place of -1. The folder of the last chosen file is kept so the next dialog opens there.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucPDF_picker
    ''' <summary>
    ''' Rooted at the internal_activity folder under the working directory as it is when the control
    ''' is created; uploads pass their own source directory to it.
    ''' </summary>
    Dim fileManager As File_Manager = New File_Manager(IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "internal_activity" & IO.Path.DirectorySeparatorChar)

    Property SelectedId As Integer
        Get
            ' Returns the bound record_no, or -1 when nothing is selected or the value cannot be
            ' converted to Integer, in which case the exception is logged.
            Try
                If cbxPdf.EditValue IsNot Nothing Then
                    Dim id = CInt(cbxPdf.EditValue)
                    If Not IsDBNull(id) Then
                        Return id
                    End If
                End If
            Catch ex As Exception
                logg("Exception in ucPDF_pick - cbxPdf_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Return -1
        End Get
        Set(value As Integer)
            cbxPdf.EditValue = value
        End Set
    End Property

    Property SelectedIndex As Integer
        Get
            Try
                ' The first selected row handle of the popup view; with no selection the array
                ' index throws and -1 is returned.
                Return cbxPdf.Properties.View.GetSelectedRows()(0)
            Catch ex As Exception
                Return -1
            End Try
        End Get
        Set(sel_row As Integer)
            cbxPdf.Properties.View.SelectRow(sel_row)
        End Set
    End Property

    Public ReadOnly Property Count As Integer
        Get
            ' Includes the placeholder row once it has been inserted.
            Return cbxPdf.Properties.View.RowCount
        End Get
    End Property

    ''' <summary>
    ''' Empty until the first file is chosen, so the first dialog starts at C:\.
    ''' </summary>
    Dim initialDirectory As String = ""


    Sub load_pdfs()
        ' get assembly pdfs from database
        Dim ds_guide_pdf As DataSet = objws.fensavo_get_assembly_pdfs(StrCompany_id, StrCompany_key)

        add_pdfs_to_grid_look_up(cbxPdf, ds_guide_pdf)
    End Sub

    Private Sub add_pdfs_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsPdfs As DataSet)

        ' The extra column doubles as a marker, so a DataSet that has already been prepared does
        ' not get a second placeholder row.
        If ds_is_valid(dsPdfs) AndAlso Not dsPdfs.Tables(0).Columns.Contains("tool_display_member") Then

            ' add new column
            dsPdfs.Tables(0).Columns.Add("tool_display_member", GetType(String))

            ' add 'any-empty-tool' row to the dataset
            Dim drCurrent As DataRow = dsPdfs.Tables(0).NewRow()
            ' The -1 record stands for no PDF chosen; inserting it at position 0 makes it the
            ' default selection below.
            drCurrent.Item("record_no") = -1
            drCurrent.Item("name") = "<" & tlFensavo.Tl(2541) & ">"

            dsPdfs.Tables(0).Rows.InsertAt(drCurrent, 0)

            For Each r As DataRow In dsPdfs.Tables(0).Rows
                ' For record_no 12 and name Guide this gives "12: Guide"; a null part becomes an
                ' empty string.
                r.Item("tool_display_member") = IIf(IsDBNull(r.Item("record_no")), "", r.Item("record_no")) & ": " & IIf(IsDBNull(r.Item("name")), "", r.Item("name"))
            Next

        End If

        ' refresh search look up
        ' first, we need to clear the datasource, otherwise changes are not reflected to the control  
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        ' disable auto-population so the selected values do not get removed when we change the datasource
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
        ' we need to assign it to a dataview so we can easily filter it
        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsPdfs.Tables(0))
        ' The editor shows the name while EditValue, and so SelectedId, holds record_no.
        sleSearch_look_up_edit.Properties.DisplayMember = "name"
        sleSearch_look_up_edit.Properties.ValueMember = "record_no"

        ' clear the columns so we can add our columns according to what we want
        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()

        ' Add the columns we are interested in 
        Dim column1 As GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("name")
        column1.VisibleIndex = 0
        column1.Caption = "Name"

        sleSearch_look_up_edit.Properties.BestFitMode = BestFitMode.BestFit
        ' Twice the editor width, capped at the control width: an editor of 150 gives 300, and
        ' with a control 350 wide an editor of 200 gives 350.
        sleSearch_look_up_edit.Properties.PopupFormWidth = Math.Min((sleSearch_look_up_edit.Width * 2), Me.Width)
        ' Selects whatever row is first, which is the placeholder when it was just inserted.
        sleSearch_look_up_edit.EditValue = dsPdfs.Tables(0).Rows(0).Item("record_no")

    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog()

            openFileDialog1.Title = "Choose file to upload"
            If String.IsNullOrEmpty(initialDirectory) Then
                openFileDialog1.InitialDirectory = "C:\"
            Else
                openFileDialog1.InitialDirectory = initialDirectory
            End If

            openFileDialog1.Filter = "PDF (*.pdf)|*.pdf"
            openFileDialog1.FilterIndex = 2
            openFileDialog1.RestoreDirectory = True


            ' The list is reloaded after the dialog closes, even when it was cancelled or no file
            ' was saved.
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                ' Get the path of specified file
                Dim filePath As String = openFileDialog1.FileName
                Dim fileName As String = IO.Path.GetFileName(filePath)
                Dim dir As String = IO.Path.GetDirectoryName(filePath)
                ' Remembered so the next upload dialog opens in the same folder.
                initialDirectory = dir
                If Not String.IsNullOrEmpty(filePath) Then
                    ' The file is read and sent to the database only when the file manager
                    ' confirms it exists in its chosen folder.
                    If fileManager.file_exists(IO.Path.GetFileName(filePath), IO.Path.GetDirectoryName(filePath)) Then
                        Dim bytesCommon As Byte() = fileManager.load_file_from_disk(fileName, dir)
                        fileManager.save_file_to_database(fileName, bytesCommon, dir, -1, False, -1, False)
                    End If
                End If
            End If

            ' refresh pdfs list
            load_pdfs()

        Catch ex As Exception
            logg("Exception in ucPDF_picker - btnUpload_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub ucPDF_picker_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            load_pdfs()
        Catch ex As Exception
            logg("Exception in ucPDF_picker-Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub cbxPdf_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs) Handles cbxPdf.CustomDisplayText

        ' Shows the translated placeholder text in the editor instead of the number -1.
        If e.Value = -1 Then
            e.DisplayText = "<" & tlFensavo.Tl(2541) & ">"
        End If

    End Sub

    Private Sub GridView2_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles GridView2.CustomColumnDisplayText
        Try

            If e.Column.FieldName.ToLower = "record_no" Then

                ' Blanks the -1 in the record_no column so the placeholder row shows no internal
                ' ID.
                If e.Value = -1 Then
                    e.DisplayText = "" ' don't display internal ID -1 for 'anyone' record
                End If

            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - GridView3_CustomColumnDisplayText, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Pairs an ID with display text; ToString returns the text so list controls show it.
    ''' </summary>
    Private Class TextToID

        Public ID As Integer
        Public Text As String

        Public Sub New(ByVal ID As Integer, ByVal Text As String)
            Me.ID = ID
            Me.Text = Text
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Matches another TextToID by ID, then a boxed Integer by value, so an item with ID 5
        ''' equals the Integer 5; anything else falls back to the base comparison.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return CType(obj, TextToID).ID = ID
            Catch
                Try
                    Dim otherID As Integer = CType(obj, Integer)
                    Return ID = otherID
                Catch
                    Return MyBase.Equals(obj)
                End Try
            End Try
        End Function
    End Class


End Class
