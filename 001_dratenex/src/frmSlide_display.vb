''' <summary>
''' A Windows form that fetches one mixed-mode slide from a web service and lays its items out in a
''' table layout panel. Callers set the public properties before showing it, above all slide_id,
''' user and app_starting_me. On Load it loads the lock images, translates the captions and adapts
''' the buttons to the starting application, then calls show_slide. show_slide hands the panel, the
''' config number and each returned table's first row to a frmAttention instance, then widens one
''' cell for some config numbers. The config button flips config_available and reloads the slide, so
''' every item is rebuilt with the new flag.
''' </summary>
Public Class frmSlide_display
    Private intSlide_id As Integer
    Private strUser As String

    Private strApp_starting_me As String
    Private strHeader As String

    ''' <summary>
    ''' Starts True. show_slide passes it into each item load, and an ETOUCH start forces it to
    ''' False.
    ''' </summary>
    Private bolConfig_available As Boolean = True
    ''' <summary>
    ''' Set by init_form, or Nothing when the file is missing. The form disposes this image and
    ''' picOpen_pic in frmSlide_display_release_images.
    ''' </summary>
    Private picLocked_pic As Image
    Private picOpen_pic As Image
    Dim streTouch_machine_id As String = ""
    Dim strRun_mode As String = ""

    Public Property run_mode As String
        Get
            run_mode = strRun_mode
        End Get
        Set(value As String)
            strRun_mode = value
        End Set
    End Property

    Public Property eTouch_machine_id As String
        Get
            eTouch_machine_id = streTouch_machine_id
        End Get
        Set(value As String)
            streTouch_machine_id = value
        End Set
    End Property

    Public Property config_available As Boolean
        Get
            config_available = bolConfig_available
        End Get
        Set(value As Boolean)
            bolConfig_available = value
        End Set
    End Property

    Public Property Header As String
        Get
            Header = strHeader
        End Get
        Set(value As String)
            strHeader = value
        End Set
    End Property


    Public Property slide_id As Integer
        Get
            slide_id = intSlide_id
        End Get
        Set(value As Integer)
            intSlide_id = value
        End Set
    End Property

    Public Property user As String
        Get
            user = strUser
        End Get
        Set(value As String)
            strUser = value
        End Set
    End Property

    Public Property app_starting_me As String
        Get
            app_starting_me = strApp_starting_me
        End Get
        Set(value As String)
            strApp_starting_me = value
        End Set
    End Property
    Private Sub frmSlide_display_Click(sender As Object, e As EventArgs) Handles MyBase.Click

    End Sub

    ''' <summary>
    ''' Handles both FormClosed and Disposed, so it can run twice. Setting the fields to Nothing
    ''' after disposing makes the second run skip them.
    ''' </summary>
    Private Sub frmSlide_display_release_images(sender As Object, e As EventArgs) Handles MyBase.FormClosed, MyBase.Disposed
        If Not IsNothing(picLocked_pic) Then picLocked_pic.Dispose()
        If Not IsNothing(picOpen_pic) Then picOpen_pic.Dispose()
        picLocked_pic = Nothing
        picOpen_pic = Nothing
    End Sub

    Private Sub init_form()
        Try

            ' The path is built from the current working directory at load time, which need not be
            ' the executable's folder.
            If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory & "\images\lock_locked.png") = True Then
                picLocked_pic = Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\images\lock_locked.png")
            Else
                picLocked_pic = Nothing
            End If

            If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory & "\images\lock_open.png") = True Then
                picOpen_pic = Image.FromFile(System.IO.Directory.GetCurrentDirectory & "\images\lock_open.png")
            Else
                picOpen_pic = Nothing
            End If

            ' The button switches to image mode only when both images loaded: a 50 by 50 stretched
            ' icon with no caption, showing open or locked from the flag.
            If Not IsNothing(picLocked_pic) And Not IsNothing(picOpen_pic) Then
                Me.btnConfig.BackgroundImage = If(bolConfig_available, picOpen_pic, picLocked_pic)
                Me.btnConfig.BackColor = Me.btnUpdate.BackColor
                Me.btnConfig.Size = New Size(50, 50)
                Me.btnConfig.Text = ""
                Me.btnConfig.BackgroundImageLayout = ImageLayout.Stretch
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' init_form must run before translate_form, because translate_form gives the config button a
    ''' text caption only when no images were loaded. The loading label fills the form until
    ''' show_slide finishes.
    ''' </summary>
    Private Sub frmSlide_display_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Title is the translated text plus " - Header" when Header is not empty.
        Me.Text = tlFensavo.Tl(4813) & IIf(Header <> "", " - " & Header, "")
        init_form()
        translate_form()
        Me.tlpSlide_display.Visible = False
        Me.lblLoading_message.Dock = DockStyle.Fill
        ' The match ignores case. An empty or unrecognised value keeps the designer layout.
        Select Case UCase(strApp_starting_me)
            Case ""

            Case "ETOUCH"
                btnCancel.Size = New Size(160, 35)
                Me.btnCancel.Font = New Font(Me.btnCancel.Font.FontFamily, 20, FontStyle.Bold)
                Me.btnUpdate.Font = btnCancel.Font
                Me.btnConfig.Font = btnCancel.Font
                ' ETOUCH always starts locked and red, whatever the caller set, replacing the
                ' image init_form chose.
                config_available = False
                Me.btnConfig.BackColor = Color.Red
                If Not IsNothing(picLocked_pic) Then
                    Me.btnConfig.BackgroundImage = picLocked_pic
                End If

            Case "CLIENT"
                btnCancel.Size = New Size(90, 25)
                ' Cancel moves 50 px right, and Update is placed 100 px left of Cancel's new
                ' position. With both 90 px wide, this leaves a 10 px gap.
                btnCancel.Location = New Point(btnCancel.Location.X + 50, btnCancel.Location.Y)
                btnUpdate.Size = New Size(90, 25)
                btnUpdate.Location = New Point(btnCancel.Location.X - 100, btnCancel.Location.Y)
                btnConfig.Visible = False

        End Select
        show_slide()

    End Sub

    Private Sub translate_form()
        Try
            ' Captions come from tlFensavo.Tl by numeric key.
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCancel.Text = tlFensavo.Tl(484)
            lblLoading_message.Text = tlFensavo.Tl(4814) & "..."

            If IsNothing(picLocked_pic) And IsNothing(picOpen_pic) Then
                btnConfig.Text = tlFensavo.Tl(1803)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the whole panel on every call, at load and from the Update button. DoEvents lets
    ''' the loading label paint before the blocking web service call.
    ''' </summary>
    Private Sub show_slide()
        Dim dds As New DataSet
        Dim sttInfo_font(5) As Font
        Dim counter As Integer = 1
        Dim attention_slide_show As New Attention_slide_show
        Dim frmAttentiono As New frmAttention
        Dim row_to_change As Control
        Dim config_no As Integer
        Me.SuspendLayout()
        Me.tlpSlide_display.Visible = False
        Me.lblLoading_message.Visible = True
        Application.DoEvents()

        Try

            With frmAttentiono


                .run_mode = run_mode
                dds = objws.fensavo_attention_get_mixed_mode_slide(StrCompany_id, StrCompany_key, slide_id)

                ' Old cell controls are disposed from the last index down, because disposing a
                ' child removes it from the collection and counting upward would skip controls.
                If ds_is_valid(dds) = True Then
                    For i As Integer = Me.tlpSlide_display.Controls.Count - 1 To 0 Step -1
                        Me.tlpSlide_display.Controls(i).Dispose()
                    Next
                    Me.tlpSlide_display.Controls.Clear()
                    frmAttentiono.attention_user = user
                    ' The config number comes from the first row of the first table and defaults
                    ' to 1 when it is DBNull.
                    config_no = IIf(IsDBNull(dds.Tables(0).Rows(0)("config_no")) = True, 1, dds.Tables(0).Rows(0)("config_no"))


                    frmAttentiono.setup_table_layout_panel(Me.tlpSlide_display, config_no)

                Else
                    ' With no valid data the panel is not cleared, so the previous slide's
                    ' contents are shown again.
                    logg("No data when trying to fetch mixed_mode_slide-data, exiting ....")
                    Me.lblLoading_message.Visible = False
                    Me.tlpSlide_display.Visible = True
                    Me.ResumeLayout()
                    Exit Sub
                End If

                attention_slide_show.Slide_id = slide_id

                .eTouch_machine = streTouch_machine_id
                ' Each table supplies only its first row, and counter gives table n position n
                ' starting at 1. A table with no rows throws here and is caught below, leaving the
                ' panel partly filled.
                For Each dtt As Data.DataTable In dds.Tables

                    frmAttentiono.load_mixed_smart_slide_item(dtt.Rows(0), Me.tlpSlide_display, counter, attention_slide_show, config_available, slide_id, user, counter, config_no, 0)
                    counter += 1
                Next


                ' For the listed configs, one placed cell is widened. For example, config 3 takes
                ' the control at column 0, row 1 and makes it span 2 columns, while 41 and 42 span
                ' 3. Any other config leaves row_to_change as Nothing.
                Select Case config_no

                    Case 3
                        row_to_change = tlpSlide_display.GetControlFromPosition(0, 1)
                        tlpSlide_display.SetColumnSpan(row_to_change, 2)
                    Case 31
                        row_to_change = tlpSlide_display.GetControlFromPosition(0, 0)
                        tlpSlide_display.SetColumnSpan(row_to_change, 2)
                    Case 41
                        row_to_change = tlpSlide_display.GetControlFromPosition(0, 1)
                        tlpSlide_display.SetColumnSpan(row_to_change, 3)
                    Case 42
                        row_to_change = tlpSlide_display.GetControlFromPosition(0, 0)
                        tlpSlide_display.SetColumnSpan(row_to_change, 3)
                    Case 5
                        row_to_change = tlpSlide_display.GetControlFromPosition(1, 0)
                        tlpSlide_display.SetColumnSpan(row_to_change, 2)
                    Case 51
                        row_to_change = tlpSlide_display.GetControlFromPosition(0, 0)
                        tlpSlide_display.SetColumnSpan(row_to_change, 2)
                    Case 52
                        row_to_change = tlpSlide_display.GetControlFromPosition(1, 1)
                        tlpSlide_display.SetColumnSpan(row_to_change, 2)
                    Case 53
                        row_to_change = tlpSlide_display.GetControlFromPosition(0, 1)
                        tlpSlide_display.SetColumnSpan(row_to_change, 2)
                End Select

                ' Bringing the widened control to the front keeps neighbouring cells from drawing
                ' over it.
                If Not IsNothing(row_to_change) Then
                    row_to_change.BringToFront()
                    row_to_change.Refresh()
                End If
            End With


        Catch ex As Exception
            logg("Errors occurred in load_mixed_smart_slide, message : " & ex.Message)
        End Try


        ' Reached after success and after a caught error alike, so the loading label is always
        ' replaced by the panel. The no-data path above does this itself before exiting.
        Me.lblLoading_message.Visible = False
        Me.tlpSlide_display.Visible = True


        Me.ResumeLayout()
        Application.DoEvents()

    End Sub


    Private Sub btnAdmin_attention_smartgrid_cancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Disposing closes the form and raises Disposed, which releases the lock images.
        Me.Dispose()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        show_slide()
    End Sub

    ''' <summary>
    ''' Toggles the lock: locked shows red, open shows green. init_form first gave the button
    ''' Update's colour, so these colours appear only after the first click or an ETOUCH start.
    ''' PerformClick reloads the slide so the items pick up the new flag.
    ''' </summary>
    Private Sub btnConfig_Click(sender As Object, e As EventArgs) Handles btnConfig.Click

        If config_available = True Then
            config_available = False

            If Not IsNothing(picLocked_pic) Then
                btnConfig.BackgroundImage = picLocked_pic
            End If
            btnConfig.BackColor = Color.Red
        Else
            config_available = True
            If Not IsNothing(picOpen_pic) Then
                btnConfig.BackgroundImage = picOpen_pic
            End If
            btnConfig.BackColor = Color.Green
        End If
        Me.btnUpdate.PerformClick()

    End Sub

End Class
