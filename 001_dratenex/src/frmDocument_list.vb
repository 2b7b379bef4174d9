' Lists a client's documents and opens the chosen one. The file names come either from a folder
' or, when the client's Document_type is "2", from paths returned by the web service for
' StrCard_no. Each entry is drawn red if its file was written within the last 20 days and black
' otherwise. Load translates the captions, makes sure the owner-drawn list box exists, then fills
' it. Callers must set user_Client and StrDocument_folder before showing the form: with no client,
' the load throws, the error is logged and the list stays empty.
Imports System.IO

Public Class frmDocument_list
  Public StrDocument_folder As String
  Public StrMachine_id As String
  Public StrCard_no As String
  ''' <summary>
  ''' Parallel arrays filled by load_document_list: slot i holds the text and brush for list item i,
  ''' and DrawItem reads both by e.Index.
  ''' </summary>
  Private arrDocument_text() As String
  Private brDocument() As Brush
  Dim tlDocument_list As New Translate
  Private usClient As User
  Public Property user_Client As User
    Get
      Return usClient
    End Get
    Set(value As User)
      usClient = value
    End Set
  End Property

  Private Sub btnDocument_list_open_Click(sender As Object, e As EventArgs) Handles btnDocument_list_open.Click
    Try
      If lstDocument.SelectedIndex > -1 Then
        Dim sourceFileName As String = lstDocument.Text
        If sourceFileName <> "" Then
          ' Only the last three characters are checked, so "report.pdf" opens in the viewer dialog
          ' and any other name is handed to the shell.
          If Strings.Right(sourceFileName, 3) <> "pdf" Then
            ' In both branches the path is the folder plus the listed name, so names that came
            ' from web-service paths are also looked up in StrDocument_folder.
            sourceFileName = StrDocument_folder & "\" & sourceFileName
            If File.Exists(sourceFileName) Then
              Process.Start(sourceFileName)
            End If
          Else
            sourceFileName = StrDocument_folder & "\" & sourceFileName
            If File.Exists(sourceFileName) Then
              Dim fv As New frmDocument_viewer
              fv.devPDFDocument_viewer.LoadDocument(sourceFileName)
              fv.ShowDialog()
              ' A form shown with ShowDialog is not disposed when closed, so it is released here.
              fv.Dispose()
            Else
              MsgBox(tlFensavo.Tl(982), MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
            End If
          End If
        End If
      Else
        MsgBox(tlFensavo.Tl(172) & " " & tlFensavo.Tl(424), MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
      End If
    Catch ex As Exception
      logg("error btnDocument_list_open_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  Private Sub btnReport_stopreason_cancel_Click(sender As Object, e As EventArgs) Handles btnDocument_list_cancel.Click
    Me.Close()
  End Sub

  Private Sub frmDocument_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' For this app the form shares the global translator; otherwise it loads its own texts for the
    ' company.
    If StrApp = "dratenex" Then
      tlDocument_list = tlFensavo
    Else
      tlDocument_list.translate_texts(StrCompany_id, StrCompany_key, False)
    End If

    Call translate_form()
    ' Rebuilds the list box in variable owner-draw mode if it does not exist yet, so DrawItem
    ' still does the painting.
    If IsNothing(lstDocument) Then
      lstDocument = New ListBox
      lstDocument.Name = "lstDocument"
      lstDocument.Location = New System.Drawing.Point(9, 38)
      lstDocument.DrawMode = DrawMode.OwnerDrawVariable
      lstDocument.Size = New System.Drawing.Size(261, 355)
      lstDocument.ItemHeight = 20
      Me.gpbDocuments.Controls.Add(Me.lstDocument)
    End If
    Call load_document_list()
  End Sub

  Private Sub lstDocument_DrawItem(sender As Object, e As DrawItemEventArgs) Handles lstDocument.DrawItem
    Dim FontFamily As System.Drawing.FontFamily = System.Drawing.FontFamily.GenericSansSerif
    Dim Fontsize As Single = 10
    Dim drawFont As Font
    e.DrawBackground()
    ' Index is -1 when the list is empty, so only the background and focus rectangle are drawn.
    If (e.Index <> -1) Then
      drawFont = New Drawing.Font(FontFamily, Fontsize, FontStyle.Regular)
      e.Graphics.DrawString(arrDocument_text(e.Index), drawFont, brDocument(e.Index), e.Bounds.X, e.Bounds.Y)
      drawFont.Dispose()
    End If
    e.DrawFocusRectangle()
  End Sub

  Private Sub translate_form()
    Try
      Me.Text = tlDocument_list.Tl(980)
      Me.lblDcoument_list.Text = tlDocument_list.Tl(871)
      Me.btnDocument_list_cancel.Text = tlDocument_list.Tl(484)
      Me.btnDocument_list_open.Text = tlDocument_list.Tl(691)
    Catch ex As Exception
      logg("error translate_form(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  Private Sub load_document_list()
    Dim i As Integer = 0
    Dim dtDocument_date As DateTime
    Dim x_count As Integer
    Dim ds_documents As New DataSet
    Try
      lstDocument.Items.Clear()
      If usClient.Document_type <> "2" Then
        If Directory.Exists(StrDocument_folder) Then
          Dim files() As String = System.IO.Directory.GetFiles(StrDocument_folder & "\", "*.*")
          ' Last index, so each array has exactly one slot per file.
          x_count = files.Length - 1
          ReDim arrDocument_text(x_count), brDocument(x_count)
          For Each oFile As String In files
            Dim finfo As New IO.FileInfo(oFile)
            arrDocument_text(i) = finfo.Name
            dtDocument_date = finfo.LastWriteTime
            ' DateDiff counts day boundaries: a file written 21 days ago is black, one written 20
            ' days ago is red.
            If DateDiff(DateInterval.Day, dtDocument_date, Now()) > 20 Then
              brDocument(i) = Brushes.Black
            Else
              brDocument(i) = Brushes.Red
            End If
            lstDocument.Items.Add(arrDocument_text(i))
            i += 1
          Next
        End If
      Else
        ds_documents = objws.fensavo_get_order_document_3_0(StrCompany_id, StrCompany_key, StrCard_no)
        If ds_is_valid(ds_documents) Then
          x_count = ds_documents.Tables(0).Rows.Count
          ReDim arrDocument_text(x_count), brDocument(x_count)
          For Each Row As DataRow In ds_documents.Tables(0).Rows
            ' Only the name and the last write time are taken from the path; for a file that does
            ' not exist, LastWriteTime returns an early default date, so it draws black.
            Dim finfo As New IO.FileInfo(Row("document_path").ToString)
            arrDocument_text(i) = finfo.Name
            dtDocument_date = finfo.LastWriteTime
            If DateDiff(DateInterval.Day, dtDocument_date, Now()) > 20 Then
              brDocument(i) = Brushes.Black
            Else
              brDocument(i) = Brushes.Red
            End If
            lstDocument.Items.Add(arrDocument_text(i))
            i += 1
          Next
        Else
          MsgBox("Det finns inga dokument kopplade.")
        End If
      End If
    Catch ex As Exception
      ' A failure part-way leaves the items added so far in the list.
      logg("Error load_document_list(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

End Class
