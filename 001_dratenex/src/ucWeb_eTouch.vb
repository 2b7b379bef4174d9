' A user control hosts a WebBrowser that fills a table layout panel and navigates to the address
' given at construction. Its buttons page, scroll and zoom the page by focusing the browser and
' sending keystrokes to it. Every constructor overload goes through init_form, which stores the
' keep, print-only and silent flags before navigating. A temporary download path is reserved when
' the control is built, and that file is deleted on disposal unless keeping was requested. The
' close button closes the whole parent form.
Imports DevExpress.XtraPdfViewer
Public Class ucWeb_eTouch
    Private WithEvents browser As New WebBrowser
    Private use_printer As String = ""
    Private strHtml As String = ""
    Dim pdf_viewer As New PdfViewer
    ''' <summary>
    ''' The field initializer runs before any constructor body, so each instance has a path that did
    ''' not exist when it was chosen.
    ''' </summary>
    Private strDownload_filename As String = get_new_filename("download")
    ''' <summary>
    ''' Only init_form sets this. While it is False, the Disposed handler deletes the file at
    ''' strDownload_filename.
    ''' </summary>
    Private bolKeep_downloaded_file As Boolean = False
    Dim bolOnly_print As Boolean
    Dim bolSilent_mode As Boolean = False
    Private bolResult As Boolean = False
    Private WithEvents tmrScroll As New Timer
    Dim bolScroll_up As Boolean = False
    Dim bolScroll_down As Boolean = False
    Private iLocation As Integer = 0
    Private iCurrent_speed As Integer = 5
    Private iMax_scrollpos As Integer
    Public Property result() As Boolean
        Get
            Return bolResult
        End Get
        Set(ByVal value As Boolean)
            bolResult = value
        End Set
    End Property

    ''' <summary>
    ''' Errors from the existence check or the delete, such as a locked file, are swallowed, so
    ''' disposal goes on regardless.
    ''' </summary>
    Private Sub ucWeb_eTouch_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try
            If bolKeep_downloaded_file = False Then
                If IO.File.Exists(strDownload_filename) Then
                    IO.File.Delete(strDownload_filename)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub New(strWeb_adress As String)
        InitializeComponent()
        init_form(strWeb_adress)
    End Sub
    Public Sub New(strWeb_adress As String, strPrinter As String)
        InitializeComponent()
        init_form(strWeb_adress, strPrinter)
    End Sub
    ''' <summary>
    ''' Every overload calls InitializeComponent first, so tlpMain exists before init_form makes it
    ''' the browser's parent.
    ''' </summary>
    Public Sub New(strWeb_adress As String, strPrinter As String, keep_doc As Boolean, print_only As Boolean, silent_mode As Boolean)
        InitializeComponent()
        init_form(strWeb_adress, strPrinter, keep_doc, print_only, silent_mode)

    End Sub
    ''' <summary>
    ''' Any exception in setup or navigation is logged, and execution still reaches the IsNothing
    ''' check below. The flags are assigned before anything that could throw.
    ''' </summary>
    Private Sub init_form(ByVal strWeb_adress As String, Optional strPrinter As String = "", Optional keep_downloaded_file As Boolean = False, Optional print_only As Boolean = False, Optional silent_mode As Boolean = False)
        Try
            bolKeep_downloaded_file = keep_downloaded_file
            bolOnly_print = print_only
            bolSilent_mode = silent_mode
            browser.Parent = tlpMain
            tlpMain.SetColumnSpan(browser, 1)
            ' The browser spans one column and ten rows of tlpMain.
            tlpMain.SetRowSpan(browser, 10)
            browser.Dock = DockStyle.Fill
            browser.ScriptErrorsSuppressed = True
            browser.Navigate(strWeb_adress)
            Application.DoEvents() ' Process all Windows events yet, kind of a hack but it's the simplest way here.
            translate_form()
        Catch ex As Exception
            logg("Errors occurred in ucWeb_eTouch.vb, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        If IsNothing(browser) Then
            show_three_second_message(tlFensavo.Tl(5120), Me.ParentForm, Nothing, 3)
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Builds names until one is free. For example, with extention "download" the first try is
    ''' "&lt;yyyyMMddHHmmss&gt;_temp_download0.pdf". If that file exists, the counter makes the next
    ''' try "...download1.pdf". Now is read again on each pass, so the timestamp part can change
    ''' between tries. If an exception occurs, the last path built is returned, which is the empty
    ''' string if none was built.
    ''' </summary>
    Private Function get_new_filename(Optional extention As String = "") As String
        Dim directory_name As String = ""
        Dim check_new_file = True
        Dim i As Integer = 0
        Try
            While check_new_file = True
                directory_name = IO.Directory.GetCurrentDirectory & "\user_files\" & (Format(Now, "yyyy-MM-dd HH:mm:ss").Replace(":", "") & "_temp_" & extention & i.ToString).Replace(" ", "").Replace("-", "")
                ' Spaces and dashes are stripped from the file name part only, and
                ' the name always ends in .pdf whatever extention is.
                directory_name = directory_name & ".pdf"
                If IO.File.Exists(directory_name) = False Then
                    check_new_file = False
                End If
                i = i + 1
            End While

        Catch ex As Exception
            logg("Errors occurred in ucWeb_eTouch.vb, get_new_filename, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return directory_name
    End Function
    Private Sub translate_form()


    End Sub

    ''' <summary>
    ''' This closes the parent form, not just the control. A failure, such as having no parent form,
    ''' is ignored.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.ParentForm.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The browser is focused first so that SendKeys delivers Page Up to the page and not to the
    ''' button that was just pressed.
    ''' </summary>
    Private Sub btnScroll_up_Click(sender As Object, e As EventArgs) Handles btnScroll_up.Click
        Try
            If browser.ContainsFocus = False Then
                browser.Focus()
            End If

            SendKeys.Send("{PGUP}")
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Leaving the up button clears both scroll flags.
    ''' </summary>
    Private Sub btnScroll_up_LostFocus(sender As Object, e As EventArgs) Handles btnScroll_up.LostFocus
        bolScroll_up = False
        bolScroll_down = False
    End Sub
    ''' <summary>
    ''' This focuses the browser every time and moves one line, where the button handlers move a
    ''' whole page.
    ''' </summary>
    Private Sub scroll_up()
        Try
            browser.Focus()
            SendKeys.Send("{UP}")
        Catch
        End Try
    End Sub
    Private Sub scroll_down()
        Try
            browser.Focus()
            SendKeys.Send("{DOWN}")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' In SendKeys syntax this is Ctrl plus the numeric keypad minus, the browser's zoom-out
    ''' shortcut.
    ''' </summary>
    Private Sub btnZoom_out_Click(sender As Object, e As EventArgs) Handles btnZoom_out.Click
        Try
            If browser.ContainsFocus = False Then
                browser.Focus()
            End If
            SendKeys.Send("^{SUBTRACT}")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is Ctrl plus the keypad plus, the zoom-in shortcut.
    ''' </summary>
    Private Sub btnZoom_in_Click(sender As Object, e As EventArgs) Handles btnZoom_in.Click
        Try
            If browser.ContainsFocus = False Then
                browser.Focus()
            End If
            SendKeys.Send("^{ADD}")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' As with page up, focus comes first so that Page Down reaches the document.
    ''' </summary>
    Private Sub btnScroll_down_Click(sender As Object, e As EventArgs) Handles btnScroll_down.Click
        Try
            If browser.ContainsFocus = False Then
                browser.Focus()
            End If
            SendKeys.Send("{PGDN}")
        Catch
        End Try
    End Sub

    Private Sub ucWeb_eTouch_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
    End Sub

    Private Sub browser_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles browser.DocumentCompleted
        ' Control has completed loading and is ready to interact
    End Sub

    Private Sub txtFocus_GotFocus(sender As Object, e As EventArgs)
    End Sub

    Private Sub browser_GotFocus(sender As Object, e As EventArgs) Handles browser.GotFocus
    End Sub

    Private Sub browser_LostFocus(sender As Object, e As EventArgs) Handles browser.LostFocus
    End Sub
End Class
